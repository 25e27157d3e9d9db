' The 系统设定 settings form fills five ListViewEx lists from lookup tables, and adds, renames and
' deletes rows in HOUSE_FROM and house_zt. Each method builds its own connection string from the
' shared sqlserverurl, uid, pwd and database values and opens its own connections. Each write
' method follows the same order: check the text boxes, check for a duplicate name with a
' DataReader, run the write on a second connection, show a message, then clear the inputs and call
' 加载来源列表 or 加载状态列表 to redraw. Edit and delete read the row id from the text of 来源设定 or 状态设定, so
' that text must be set first.
Imports System.Data.SqlClient
Partial Public Class 系统设定
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    Sub 加载户型列表()
        ' Both Items and Columns are cleared, so the method can be called again; if Columns were
        ' kept, each reload would add another ID and 来源列表 header pair.
        ListViewEx6.Items.Clear()
        ListViewEx6.Columns.Clear()
        '连接数据库
        Dim conn As New SqlClient.SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        ' The connection is only needed for Fill and is closed right after it, so the list is
        ' built from the DataSet with no connection open.
        conn.Open()
        '创建查询语句
        Dim cmd1 As SqlCommand
        cmd1 = New SqlCommand("select * from [house_hx]", conn)
        Dim ds As New DataSet
        Dim adp As New SqlDataAdapter(cmd1)
        adp.Fill(ds)
        conn.Close()
        ' The ID column is only 10 pixels wide, so the id is held as the item text while the title
        ' in the second column is what the user reads.
        ListViewEx6.Columns.Add("ID", 10, HorizontalAlignment.Center)
        ListViewEx6.Columns.Add("来源列表", 100, HorizontalAlignment.Center)
        ListViewEx6.View = View.Details
        ListViewEx6.GridLines = True
        Dim row As DataRow
        ' str(2) gives three slots, 0 to 2, but only 0 and 1 are set. For a row with hx_id 3 and
        ' hx_title A, the item text is "3" and its second column shows A.
        Dim str(2) As String
        For Each row In ds.Tables(0).Rows
            str(1) = row("hx_title").ToString
            str(0) = row("hx_id").ToString
            With ListViewEx6
                ' Image index 0 points at the first image of the list view's image list, if one is
                ' attached.
                Dim itm As New ListViewItem(str, 0)
                .Items.Add(itm)
            End With
        Next
    End Sub
    ''' <summary>
    ''' Same layout as 加载户型列表, for house_cq.
    ''' </summary>
    Sub 加载产权列表()
        ListViewEx7.Items.Clear()
        ListViewEx7.Columns.Clear()
        '连接数据库
        Dim conn As New SqlClient.SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        conn.Open()
        '创建查询语句
        Dim cmd1 As SqlCommand
        cmd1 = New SqlCommand("select * from [house_cq]", conn)
        Dim ds As New DataSet
        Dim adp As New SqlDataAdapter(cmd1)
        adp.Fill(ds)
        conn.Close()
        ListViewEx7.Columns.Add("ID", 10, HorizontalAlignment.Center)
        ListViewEx7.Columns.Add("来源列表", 100, HorizontalAlignment.Center)
        ListViewEx7.View = View.Details
        ListViewEx7.GridLines = True
        Dim row As DataRow
        Dim str(2) As String
        For Each row In ds.Tables(0).Rows
            ' house_cq uses id as its key column and cq_title as its name, where house_hx uses
            ' hx_id and hx_title.
            str(1) = row("cq_title").ToString
            str(0) = row("id").ToString
            With ListViewEx7
                Dim itm As New ListViewItem(str, 0)
                .Items.Add(itm)
            End With
        Next
    End Sub
    ''' <summary>
    ''' Same layout as 加载户型列表, for house_kh_zt.
    ''' </summary>
    Sub 加载客户状态列表()
        ListViewEx8.Items.Clear()
        ListViewEx8.Columns.Clear()
        '连接数据库
        Dim conn As New SqlClient.SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        conn.Open()
        '创建查询语句
        Dim cmd1 As SqlCommand
        cmd1 = New SqlCommand("select * from [house_kh_zt]", conn)
        Dim ds As New DataSet
        Dim adp As New SqlDataAdapter(cmd1)
        adp.Fill(ds)
        conn.Close()
        ListViewEx8.Columns.Add("ID", 10, HorizontalAlignment.Center)
        ListViewEx8.Columns.Add("来源列表", 100, HorizontalAlignment.Center)
        ListViewEx8.View = View.Details
        ListViewEx8.GridLines = True
        Dim row As DataRow
        Dim str(2) As String
        For Each row In ds.Tables(0).Rows
            ' house_kh_zt is read through its id and zt_title columns.
            str(1) = row("zt_title").ToString
            str(0) = row("id").ToString
            With ListViewEx8
                Dim itm As New ListViewItem(str, 0)
                .Items.Add(itm)
            End With
        Next
    End Sub
    ''' <summary>
    ''' Same layout as 加载户型列表, for HOUSE_class, whose columns are classid and class_name.
    ''' </summary>
    Sub 加载物业类别列表()

        ListViewEx9.Items.Clear()
        ListViewEx9.Columns.Clear()
        '连接数据库
        Dim conn As New SqlClient.SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        conn.Open()
        '创建查询语句
        Dim cmd1 As SqlCommand
        cmd1 = New SqlCommand("select * from [HOUSE_class]", conn)
        Dim ds As New DataSet
        Dim adp As New SqlDataAdapter(cmd1)
        adp.Fill(ds)
        conn.Close()
        ListViewEx9.Columns.Add("ID", 10, HorizontalAlignment.Center)
        ListViewEx9.Columns.Add("来源列表", 100, HorizontalAlignment.Center)
        ListViewEx9.View = View.Details
        ListViewEx9.GridLines = True
        Dim row As DataRow
        Dim str(2) As String
        For Each row In ds.Tables(0).Rows
            str(1) = row("class_name").ToString
            str(0) = row("classid").ToString
            With ListViewEx9
                Dim itm As New ListViewItem(str, 0)
                .Items.Add(itm)
            End With
        Next
    End Sub
    ''' <summary>
    ''' Same layout as 加载户型列表, for House_purpose.
    ''' </summary>
    Sub 加载物业用途列表()
        ListViewEx10.Items.Clear()
        ListViewEx10.Columns.Clear()
        '连接数据库
        Dim conn As New SqlClient.SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        conn.Open()
        '创建查询语句
        Dim cmd1 As SqlCommand
        cmd1 = New SqlCommand("select * from [House_purpose]", conn)
        Dim ds As New DataSet
        Dim adp As New SqlDataAdapter(cmd1)
        adp.Fill(ds)
        conn.Close()
        ListViewEx10.Columns.Add("ID", 10, HorizontalAlignment.Center)
        ListViewEx10.Columns.Add("来源列表", 100, HorizontalAlignment.Center)
        ListViewEx10.View = View.Details
        ListViewEx10.GridLines = True
        Dim row As DataRow
        Dim str(2) As String
        For Each row In ds.Tables(0).Rows
            ' House_purpose is read through its id and purpose_title columns.
            str(1) = row("purpose_title").ToString
            str(0) = row("id").ToString
            With ListViewEx10
                Dim itm As New ListViewItem(str, 0)
                .Items.Add(itm)
            End With
        Next
    End Sub

    Sub 添加来源()
        ' Only an exactly empty box is rejected, so text made only of spaces passes the check and
        ' is stored.
        If TextBoxX1.Text = "" Then

            MessageBox.Show("不能添加空记录", "警告", MessageBoxButtons.OK)
        Else


            '创建连接字符串
            Dim conn As New SqlClient.SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
            conn.Open()
            Dim cmd1 As SqlCommand

            'command实现查询类
            cmd1 = New SqlCommand("select * from HOUSE_FROM where FORMTITEL=@title", conn)
            cmd1.Parameters.AddWithValue("@title", TextBoxX1.Text)
            'DataReader执行command
            Dim dr = cmd1.ExecuteReader
            ' Read returns True on the first matching row, so any existing row with the same
            ' FORMTITEL counts as a duplicate and nothing is inserted.
            If dr.Read Then
                MessageBox.Show("该来源名称已被使用，请重新设定", "警告", MessageBoxButtons.OK)
            Else

                '创建sql语句
                Dim Sql As String
                ' The insert uses a second connection because conn still has dr open, and a
                ' SqlConnection cannot run another command while its DataReader is open unless
                ' MARS is switched on, which this connection string does not do.
                Sql = "insert HOUSE_FROM(FORMTITEL)values(@title)"
                '创建SQlconnection实例
                Dim connection As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
                '创建SQlcommand实例
                Dim command As New SqlCommand(Sql, connection)
                command.Parameters.AddWithValue("@title", Me.TextBoxX1.Text)
                Try
                    'SQl语句执行开始
                    command.Connection.Open()
                    '执行sql方法
                    command.ExecuteNonQuery()
                    MessageBox.Show("成功添加房屋来源", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' Only a stored name clears the input box; after a failure the text stays for
                    ' correction.
                    TextBoxX1.Text = ""
                Catch ex As Exception
                    ' Show the exception's message.
                    MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Finally
                    '关闭连接
                    If conn.State = ConnectionState.Open Then

                        ' Closing conn also ends the open reader dr.
                        conn.Close()

                    End If
                    ' The second connection is closed only if Open succeeded; when Open throws,
                    ' its state is still Closed.
                    If connection.State = ConnectionState.Open Then connection.Close()
                    ' The source list is reloaded so it shows the new row.
                    加载来源列表()
                End Try

            End If
            ' On the duplicate branch this is the only place conn is closed. On the insert branch
            ' conn is already closed in Finally, and calling Close again has no effect.
            conn.Close()
        End If
    End Sub
    Sub 编辑来源()
        ' Both 来源设定 and TextBoxX2 must hold text before an edit starts. The colon puts the message
        ' and Exit Sub on one line.
        If TextBoxX2.Text = "" Or 来源设定.Text = "" Then MessageBox.Show("请先选择要编辑的条目") : Exit Sub
        If TextBoxX3.Text = "" Then MessageBox.Show("请输入新名称") : Exit Sub
        '创建连接字符串
        Dim conn As New SqlClient.SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        conn.Open()
        Dim cmd1 As SqlCommand

        'command实现查询类
        cmd1 = New SqlCommand("select * from HOUSE_FROM where FORMTITEL=@title", conn)
        cmd1.Parameters.AddWithValue("@title", TextBoxX3.Text)
        'DataReader执行command
        Dim dr = cmd1.ExecuteReader
        ' The duplicate check looks for the new name in every row, including the row being edited,
        ' so saving a row under the name it already has is rejected as in use.
        If dr.Read Then
            MessageBox.Show("该来源名称已被使用，请重新设定", "警告", MessageBoxButtons.OK)
        Else


            '创建sql语句
        Dim Sql As String
        Sql = "update HOUSE_FROM set FORMTITEL=@title where FORMID=@id"
        '创建SQlconnection实例
        Dim connection As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        '创建SQlcommand实例
        Dim command As New SqlCommand(Sql, connection)
        command.Parameters.AddWithValue("@title", TextBoxX3.Text)
        ' The id is sent as the text of 来源设定. If FORMID is numeric and that text is not a number,
        ' SQL Server fails the conversion and the error is shown by the Catch.
        command.Parameters.AddWithValue("@id", 来源设定.Text)
        Try
            'SQl语句执行开始
            command.Connection.Open()
            '执行sql方法
            command.ExecuteNonQuery()
            MessageBox.Show("成功编辑房屋来源", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ' Show the exception's message.
            MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            If connection.State = ConnectionState.Open Then
                connection.Close()
            End If
            ' These boxes are cleared in Finally, so they empty even after a failed update and the
            ' row must be picked again. 添加来源 instead keeps the text after a failure.
            TextBoxX2.Text = ""
            TextBoxX3.Text = ""
            来源设定.Text = ""
            加载来源列表()

        End Try
    End If
        ' conn and its reader stay open for the whole update and are closed only here, on both
        ' branches.
        conn.Close()

    End Sub

    Sub 删除来源()

        ' There is no confirmation step; the delete runs as soon as an id is present.
        If 来源设定.Text = "" Then
            MessageBox.Show("请选择要删除的条目")
        Else
            '创建sql语句
            Dim Sql As String
            Sql = "DELETE FROM HOUSE_FROM WHERE  FORMID=@id"
            '创建SQlconnection实例
            Dim connection As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
            '创建SQlcommand实例
            Dim command As New SqlCommand(Sql, connection)
            command.Parameters.AddWithValue("@id", 来源设定.Text)


            Try
                'SQl语句执行开始
                command.Connection.Open()
                '执行sql方法
                command.ExecuteNonQuery()
                ' ExecuteNonQuery's row count is not read, so this message appears even when no
                ' row has the given FORMID.
                MessageBox.Show("成功删除房屋来源", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                ' Show the exception's message.
                MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Finally
                '关闭连接
                If connection.State = ConnectionState.Open Then
                    connection.Close()
                End If
                TextBoxX2.Text = ""
                TextBoxX3.Text = ""
                来源设定.Text = ""
                加载来源列表()
            End Try
        End If
    End Sub

    Sub 删除状态()

        If 状态设定.Text = "" Then
            MessageBox.Show("请选择要删除的条目")
        Else

            ' The default states are protected by the name in TextBoxX5, not by zt_id, with an
            ' exact string match. "出售中" is refused, but "出售中 " with a trailing space passes. The
            ' guard holds only while TextBoxX5 shows the title of the selected row.
            If TextBoxX5.Text = "委托中" Or TextBoxX5.Text = "出售中" Or TextBoxX5.Text = "出租中" Then

                MessageBox.Show("当前选择项为默认项不得删除", "警告", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            Else

                '创建sql语句
                Dim Sql As String
                ' house_zt rows are removed by their zt_id, taken from the text of 状态设定.
                Sql = "DELETE FROM house_zt WHERE  zt_id=@id"
                '创建SQlconnection实例
                Dim connection As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
                '创建SQlcommand实例
                Dim command As New SqlCommand(Sql, connection)
                command.Parameters.AddWithValue("@id", 状态设定.Text)
                Try
                    'SQl语句执行开始
                    command.Connection.Open()
                    '执行sql方法
                    command.ExecuteNonQuery()
                    MessageBox.Show("成功删除房屋状态", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Catch ex As Exception
                    ' Show the exception's message.
                    MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Finally
                    '关闭连接
                    If connection.State = ConnectionState.Open Then
                        connection.Close()
                    End If
                    ' As in 删除来源, the selection boxes are cleared whether the delete worked or
                    ' failed, and the list is then reloaded.
                    TextBoxX5.Text = ""
                    TextBoxX6.Text = ""
                    状态设定.Text = ""
                    加载状态列表()
                End Try
            End If
        End If
    End Sub

    Sub 添加状态()

        If TextBoxX4.Text = "" Then

            MessageBox.Show("不能添加空记录", "警告", MessageBoxButtons.OK)
        Else
            '创建连接字符串
            Dim conn As New SqlClient.SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
            conn.Open()
            Dim cmd1 As SqlCommand

            'command实现查询类
            cmd1 = New SqlCommand("select * from house_zt where zt_title=@title", conn)
            ' A duplicate is checked against zt_title in the same way 添加来源 checks FORMTITEL.
            cmd1.Parameters.AddWithValue("@title", TextBoxX4.Text)
            'DataReader执行command
            Dim dr = cmd1.ExecuteReader
            If dr.Read Then
                MessageBox.Show("该状态名称已被使用，请重新设定", "警告", MessageBoxButtons.OK)
            Else
                '创建sql语句
                Dim Sql As String
                ' The insert uses a separate connection for the same reason as in 添加来源: conn is
                ' still held by the open reader dr.
                Sql = "insert house_zt(zt_title)values(@title)"
                '创建SQlconnection实例
                Dim connection As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
                '创建SQlcommand实例
                Dim command As New SqlCommand(Sql, connection)
                command.Parameters.AddWithValue("@title", Me.TextBoxX4.Text)
                Try
                    'SQl语句执行开始
                    command.Connection.Open()
                    '执行sql方法
                    command.ExecuteNonQuery()
                    MessageBox.Show("成功添加房屋状态", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' The input box is cleared so the next entry starts empty; after a failure
                    ' the text stays for correction.
                    TextBoxX4.Text = ""
                Catch ex As Exception
                    ' Show the exception's message.
                    MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Finally
                    '关闭连接
                    If conn.State = ConnectionState.Open Then
                        ' Closing conn here also ends dr once the insert has been tried.
                        conn.Close()
                    End If

                    If connection.State = ConnectionState.Open Then
                        connection.Close()
                    End If

                    加载状态列表()
                End Try
            End If
            ' On the duplicate branch this is where conn is released; otherwise it was already
            ' closed in Finally and this call has no effect.
            conn.Close()
        End If
    End Sub

End Class
