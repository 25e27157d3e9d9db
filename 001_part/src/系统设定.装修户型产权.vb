' Maintains entries in four lookup tables (house_zx, house_hx, house_cq and house_lx) by adding,
' renaming and deleting rows from text boxes on the settings form; house_lx is only deleted from
' here. Each routine builds its connection string from the shared fields sqlserverurl, uid, pwd
' and database. Add and rename first query for an existing row with the same title on one
' connection, then write on a second connection. The write's failure is reported in a message box.
' Its Finally block clears the section's input controls and calls that section's 加载…列表 routine, so
' the shown list is reloaded after every write attempt.
Partial Public Class 系统设定
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    Sub 编辑装修()
        ' Editing needs both the old-name box and the selection to be filled. The new name must
        ' then be non-empty.
        If TextBoxX14.Text = "" Or 装修标准.Text = "" Then
            MessageBox.Show("请先选择要编辑的条目")
        ElseIf TextBoxX15.Text = "" Then
            MessageBox.Show("请输入新名称")
        Else
            Dim str As String

            ' The same connection text is rebuilt here and again for the write, so both
            ' connections reach the same server and database.
            Dim strConnect As String = "server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & ""
            Dim cn As New SqlClient.SqlConnection(strConnect)
            cn.Open()
            ' Any row whose zx_title equals the new name blocks the rename, including the row
            ' being edited, so renaming an entry to its current name is refused. For example, with
            ' titles A and B, renaming B to A stops here, while renaming B to C goes on to the
            ' update.
            Dim cm As New SqlClient.SqlCommand("select * from house_zx where zx_title=@title", cn)
            cm.Parameters.AddWithValue("@title", TextBoxX15.Text)
            Dim dr As SqlClient.SqlDataReader
            dr = cm.ExecuteReader
            ' The reader stays open on cn until cn is closed. A SqlConnection cannot run a second
            ' command while a reader is open on it, so the update below uses its own connection
            ' conn.
            If dr.Read Then
                MessageBox.Show("该状态已被使用，请重新设定", "警告", MessageBoxButtons.OK)
                cn.Close()
                Exit Sub
            End If

            ' The row is picked by zx_id, taken from the text of 装修标准. AddWithValue sends that
            ' text as a string parameter, and SQL Server converts it for the comparison. If it
            ' cannot be converted, the error is caught below and shown.
            str = "update house_zx set zx_title=@title where zx_id=@id"
            Dim conn As New SqlClient.SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
            Dim command As New SqlClient.SqlCommand(str, conn)
            command.Parameters.AddWithValue("@title", TextBoxX15.Text)
            command.Parameters.AddWithValue("@id", 装修标准.Text)
            ' Only opening conn and running the update are inside the Try. The duplicate check
            ' above runs outside it, so only failures of the write are shown through the message
            ' box here.
            Try
                command.Connection.Open()
                command.ExecuteNonQuery()
                MessageBox.Show("成功编辑房屋装修", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch Ex As Exception
                MessageBox.Show(Ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Finally
                If conn.State = ConnectionState.Open Then
                    conn.Close()
                End If
                ' cn was kept open, with its reader, for the whole update. It is closed here
                ' whether the update succeeded or failed.
                cn.Close()
                ' The boxes are cleared and the list is reloaded even after a failed update, so
                ' the user has to select the entry again before retrying.
                TextBoxX14.Text = ""
                TextBoxX15.Text = ""
                装修标准.Text = ""
                加载装修列表()
            End Try
        End If
    End Sub
    Sub 删除类型()
        ' Deletes from house_lx by house_id, taken from 房屋类型.Text, without asking for
        ' confirmation. The affected row count is ignored, so an id that matches no row still
        ' shows the success message.
        If 房屋类型.Text = "" Then
            MessageBox.Show("请选择要删除的条目")
            Exit Sub
        End If
        Dim str As String = "DELETE FROM house_lx WHERE  house_id=@id"
        Dim conn As New SqlClient.SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        Dim command As New SqlClient.SqlCommand(str, conn)
        command.Parameters.AddWithValue("@id", 房屋类型.Text)

        Try
            command.Connection.Open()
            command.ExecuteNonQuery()
            MessageBox.Show("成功删除房屋类型", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch Ex As Exception
            MessageBox.Show(Ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Finally
            If conn.State = ConnectionState.Open Then
                conn.Close()
            End If
            ' Clears the type section's two text boxes and its selection, then reloads through
            ' 加载类型列表, whether the delete worked or not.
            TextBoxX11.Text = ""
            TextBoxX12.Text = ""
            房屋类型.Text = ""
            加载类型列表()
        End Try
    End Sub
    Sub 删除装修()
        ' Deletes from house_zx by zx_id, taken from 装修标准.Text. There is no confirmation, and the
        ' row count is not checked.
        If 装修标准.Text = "" Then
            MessageBox.Show("请选择要删除的条目")
            Exit Sub
        End If
        Dim str As String = "DELETE FROM house_zx WHERE  zx_id=@id"
        Dim conn As New SqlClient.SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        Dim command As New SqlClient.SqlCommand(str, conn)
        command.Parameters.AddWithValue("@id", 装修标准.Text)
        Try
            command.Connection.Open()
            command.ExecuteNonQuery()
            MessageBox.Show("成功删除装修标准", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch Ex As Exception
            MessageBox.Show(Ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Finally
            If conn.State = ConnectionState.Open Then
                conn.Close()
            End If
            ' Clears the same three controls as the rename, so an edit and a delete in this
            ' section leave the form in the same state.
            TextBoxX14.Text = ""
            TextBoxX15.Text = ""
            装修标准.Text = ""
            加载装修列表()
        End Try
    End Sub

    Sub 添加户型()
        ' Adding needs only the new title in TextBoxX16. The insert supplies only hx_title, so any
        ' other column of the new row gets its value from the table itself.
        If TextBoxX16.Text = "" Then
            MessageBox.Show("不能添加空记录", "警告", MessageBoxButtons.OK)
            Exit Sub
        End If

        Dim strConnect As String = "server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & ""
        Dim cn As New SqlClient.SqlConnection(strConnect)
        cn.Open()
        Dim cm As New SqlClient.SqlCommand("select * from house_hx where hx_title=@title", cn)
        cm.Parameters.AddWithValue("@title", TextBoxX16.Text)
        Dim dr As SqlClient.SqlDataReader
        dr = cm.ExecuteReader
        ' A match on an existing hx_title stops the add before anything is written. cn is closed
        ' here because the Finally block below is never reached on this path.
        If dr.Read Then
            MessageBox.Show("该类型名称已被使用，请重新设定", "警告", MessageBoxButtons.OK)
            cn.Close()
            Exit Sub
        End If

        Dim str As String = "insert house_hx(hx_title)values(@title)"
        Dim conn As New SqlClient.SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        Dim command As New SqlClient.SqlCommand(str, conn)
        command.Parameters.AddWithValue("@title", TextBoxX16.Text)
        Try
            command.Connection.Open()
            command.ExecuteNonQuery()
            MessageBox.Show("成功添加户型", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' TextBoxX16 is cleared only after a successful insert. After a failure the typed name
            ' stays in the box for another try, unlike the edit routines, which always clear their
            ' boxes.
            TextBoxX16.Text = ""
        Catch Ex As Exception
            MessageBox.Show(Ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            ' cn still holds the duplicate-check reader at this point. The state test closes it
            ' only if it is open, and the same test is applied to conn.
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            If conn.State = ConnectionState.Open Then
                conn.Close()
            End If
            加载户型列表()
        End Try
    End Sub
    ''' <summary>
    ''' 户型 follows the same rules as 装修标准: the old-name box and the selection must be set, and
    ''' the new name must be non-empty.
    ''' </summary>
    Sub 编辑户型()
        If TextBoxX17.Text = "" Or 户型.Text = "" Then
            MessageBox.Show("请先选择要编辑的条目")
        ElseIf TextBoxX18.Text = "" Then
            MessageBox.Show("请输入新名称")
        Else
            Dim str As String

            Dim strConnect As String = "server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & ""
            Dim cn As New SqlClient.SqlConnection(strConnect)
            cn.Open()
            ' The duplicate check covers every hx_title, including that of the row being renamed.
            Dim cm As New SqlClient.SqlCommand("select * from house_hx where hx_title=@title", cn)
            cm.Parameters.AddWithValue("@title", TextBoxX18.Text)
            Dim dr As SqlClient.SqlDataReader
            dr = cm.ExecuteReader
            If dr.Read Then
                MessageBox.Show("该状态已被使用，请重新设定", "警告", MessageBoxButtons.OK)
                cn.Close()
                Exit Sub
            End If

            ' The target row is picked by hx_id, taken from 户型.Text. The new title comes from
            ' TextBoxX18.
            str = "update house_hx set hx_title=@title where hx_id=@id"
            Dim conn As New SqlClient.SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
            Dim command As New SqlClient.SqlCommand(str, conn)
            command.Parameters.AddWithValue("@title", TextBoxX18.Text)
            command.Parameters.AddWithValue("@id", 户型.Text)
            Try
                command.Connection.Open()
                command.ExecuteNonQuery()
                MessageBox.Show("成功编辑房屋户型", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch Ex As Exception
                MessageBox.Show(Ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Finally
                If conn.State = ConnectionState.Open Then
                    conn.Close()
                End If
                ' Both connections are closed before the 户型 boxes are cleared and the list is
                ' reloaded, on success and on failure alike.
                cn.Close()
                TextBoxX17.Text = ""
                TextBoxX18.Text = ""
                户型.Text = ""
                加载户型列表()
            End Try
        End If
    End Sub
    Sub 删除户型()
        ' Deletes from house_hx by hx_id, taken from 户型.Text. There is no confirmation, and the
        ' affected row count is ignored.
        If 户型.Text = "" Then
            MessageBox.Show("请选择要删除的条目")
            Exit Sub
        End If
        Dim str As String = "DELETE FROM house_hx WHERE  hx_id=@id"
        Dim conn As New SqlClient.SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        Dim command As New SqlClient.SqlCommand(str, conn)
        command.Parameters.AddWithValue("@id", 户型.Text)
        Try
            command.Connection.Open()
            command.ExecuteNonQuery()
            MessageBox.Show("成功删除户型", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch Ex As Exception
            MessageBox.Show(Ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Finally
            If conn.State = ConnectionState.Open Then
                conn.Close()
            End If
            TextBoxX17.Text = ""
            TextBoxX18.Text = ""
            户型.Text = ""
            加载户型列表()
        End Try
    End Sub
    ''' <summary>
    ''' Works in the same way as 添加户型, but on house_cq and its cq_title column, with TextBoxX19 as
    ''' the only input.
    ''' </summary>
    Sub 添加产权()
        If TextBoxX19.Text = "" Then
            MessageBox.Show("不能添加空记录", "警告", MessageBoxButtons.OK)
            Exit Sub
        End If

        Dim strConnect As String = "server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & ""
        Dim cn As New SqlClient.SqlConnection(strConnect)
        cn.Open()
        Dim cm As New SqlClient.SqlCommand("select * from house_cq where cq_title=@title", cn)
        cm.Parameters.AddWithValue("@title", TextBoxX19.Text)
        Dim dr As SqlClient.SqlDataReader
        dr = cm.ExecuteReader
        If dr.Read Then
            ' An existing cq_title with the same text blocks the insert, and the method returns
            ' before the second connection is created.
            MessageBox.Show("该产权名称已被使用，请重新设定", "警告", MessageBoxButtons.OK)
            cn.Close()
            Exit Sub
        End If

        Dim str As String = "insert house_cq(cq_title)values(@title)"
        Dim conn As New SqlClient.SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        Dim command As New SqlClient.SqlCommand(str, conn)
        command.Parameters.AddWithValue("@title", TextBoxX19.Text)
        Try
            command.Connection.Open()
            command.ExecuteNonQuery()
            MessageBox.Show("成功添加产权条目", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' TextBoxX19 is cleared only on success. In every case the Finally block reloads the
            ' list through 加载产权列表.
            TextBoxX19.Text = ""
        Catch Ex As Exception
            MessageBox.Show(Ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
            If conn.State = ConnectionState.Open Then
                conn.Close()
            End If
            加载产权列表()
        End Try
    End Sub
    Sub 编辑产权()
        ' This guard checks the old-name box, the selection and the new name, in the same way as
        ' the other edits.
        If TextBoxX20.Text = "" Or Command1.Text = "" Then
            MessageBox.Show("请先选择要编辑的条目")
        ElseIf TextBoxX21.Text = "" Then
            MessageBox.Show("请输入新名称")
        Else
            Dim str As String
            Dim strConnect As String = "server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & ""
            Dim cn As New SqlClient.SqlConnection(strConnect)
            cn.Open()
            ' As with the other renames, the new name is refused if it is already any row's
            ' cq_title, including the row's own current title.
            Dim cm As New SqlClient.SqlCommand("select * from house_cq where cq_title=@title", cn)
            cm.Parameters.AddWithValue("@title", TextBoxX21.Text)
            Dim dr As SqlClient.SqlDataReader
            dr = cm.ExecuteReader
            If dr.Read Then
                MessageBox.Show("该产权条目已被使用，请重新设定", "警告", MessageBoxButtons.OK)
                cn.Close()
                Exit Sub
            End If

            ' In house_cq the key column is named id rather than a prefixed name. Command1.Text
            ' supplies its value, both here and in 删除产权.
            str = "update house_cq set cq_title=@title where id=@id"
            Dim conn As New SqlClient.SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
            Dim command As New SqlClient.SqlCommand(str, conn)
            command.Parameters.AddWithValue("@title", TextBoxX21.Text)
            command.Parameters.AddWithValue("@id", Command1.Text)
            Try
                command.Connection.Open()
                command.ExecuteNonQuery()
                MessageBox.Show("成功编辑产权条目", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch Ex As Exception
                MessageBox.Show(Ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Finally
                If conn.State = ConnectionState.Open Then
                    conn.Close()
                End If
                cn.Close()
                TextBoxX20.Text = ""
                TextBoxX21.Text = ""
                ' Command1 is cleared along with both text boxes, so the next edit or delete in
                ' this section needs a fresh selection.
                Command1.Text = ""
                加载产权列表()
            End Try
        End If
    End Sub

    Sub 删除产权()
        ' Deletes from house_cq by id, taken from Command1.Text. There is no confirmation, and the
        ' message reports success even when no row matched.
        If Command1.Text = "" Then
            MessageBox.Show("请选择要删除的条目")
            Exit Sub
        End If
        Dim str As String = "DELETE FROM house_cq WHERE  id=@id"
        Dim conn As New SqlClient.SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        Dim command As New SqlClient.SqlCommand(str, conn)
        command.Parameters.AddWithValue("@id", Command1.Text)

        Try
            command.Connection.Open()
            command.ExecuteNonQuery()
            MessageBox.Show("成功删除产权条目", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch Ex As Exception
            MessageBox.Show(Ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Finally
            If conn.State = ConnectionState.Open Then
                conn.Close()
            End If
            TextBoxX20.Text = ""
            TextBoxX21.Text = ""
            Command1.Text = ""
            加载产权列表()
        End Try
    End Sub
End Class
