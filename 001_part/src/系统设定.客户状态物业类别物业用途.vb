' Maintains three name lookup tables from text boxes on the settings form: house_kh_zt for
' customer statuses, house_class for property categories and house_purpose for property uses. Add
' and edit routines first run a select on the proposed name over one connection and stop with a
' warning if any row comes back. Only then do they open a second connection for the insert or
' update. Edit and delete take the row key from the Text of the 客户状态, 物业类别 or 物业用途 control.
' Connection strings come from the shared sqlserverurl, uid, pwd and database values, and each
' Finally block reloads the matching list.
Imports System.Data.SqlClient
Partial Public Class 系统设定
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    '''''添加客户状态
    Sub 添加客户状态()
        ' A box holding only spaces is not equal to "" and so passes this check.
        If Me.TextBoxX24.Text = "" Then MessageBox.Show("不能添加空记录", "警告", MessageBoxButtons.OK) : Exit Sub
        ' This first connection serves only the duplicate-name lookup below.
        Dim sqlConnection1 As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        sqlConnection1.Open()
        Dim sqlCommand1 As SqlCommand
        '判断是否已存在条目
        sqlCommand1 = New SqlCommand("select * from house_kh_zt where zt_title=@title", sqlConnection1)
        sqlCommand1.Parameters.AddWithValue("@title", Me.TextBoxX24.Text)
        Dim reader As SqlDataReader
        reader = sqlCommand1.ExecuteReader()
        ' Read returns True when at least one row already has this title. The routine then exits
        ' before the Try, so no insert is made, the Finally block does not run and the list is not
        ' reloaded.
        If reader.Read() Then sqlConnection1.Close() : MessageBox.Show("该状态名称已被使用，请重新设定", "警告", MessageBoxButtons.OK) : Exit Sub
        Dim sqlString As String
        sqlString = "insert house_kh_zt(zt_title)values(@title)"
        ' A second connection is needed because the reader from the lookup is still open on
        ' sqlConnection1, and SqlClient allows one open reader per connection by default.
        Dim sqlConnection As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        Dim sqlCommand As New SqlCommand(sqlString, sqlConnection)
        sqlCommand.Parameters.AddWithValue("@title", Me.TextBoxX24.Text)
        Try
            sqlCommand.Connection.Open()
            sqlCommand.ExecuteNonQuery() '执行语句
            MessageBox.Show("成功添加客户状态", "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            ' The input is cleared only after a successful insert, so after an error the typed
            ' name stays for another try.
            Me.TextBoxX24.Text = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Finally
            ' sqlConnection1 is still open here because the reader was never closed, and closing
            ' the connection also ends that reader.
            If sqlConnection1.State = ConnectionState.Open Then
                sqlConnection1.Close()
            End If

            If sqlConnection.State = ConnectionState.Open Then
                sqlConnection.Close()
            End If
            加载客户状态列表()
        End Try
    End Sub

    '''''编辑客户状态
    Sub 编辑客户状态()
        ' Editing needs both a selected entry and its key in 客户状态.Text; the key is bound as text
        ' to @id.
        If Me.TextBoxX23.Text = "" Or Me.客户状态.Text = "" Then MessageBox.Show("请先选择要编辑的条目") : Exit Sub
        If Me.TextBoxX22.Text = "" Then MessageBox.Show("请输入新名称") : Exit Sub
        Dim sqlConnection1 As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        sqlConnection1.Open()
        Dim sqlCommand1 As SqlCommand
        '判断是否已存在条目
        sqlCommand1 = New SqlCommand("select * from house_kh_zt where zt_title=@title", sqlConnection1)
        sqlCommand1.Parameters.AddWithValue("@title", Me.TextBoxX22.Text)
        Dim reader As SqlDataReader
        reader = sqlCommand1.ExecuteReader()
        ' The lookup uses the new name, so renaming an entry to its current name is refused as
        ' well, because the row itself is found.
        If reader.Read() Then sqlConnection1.Close() : MessageBox.Show("该类型条目已被使用，请重新设定", "警告", MessageBoxButtons.OK) : Exit Sub
        Dim sqlString As String
        sqlString = "update house_kh_zt set zt_title=@title where id=@id"
        Dim sqlConnection As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        Dim sqlCommand As New SqlCommand(sqlString, sqlConnection)
        sqlCommand.Parameters.AddWithValue("@title", Me.TextBoxX22.Text)
        ' For example, if 客户状态 shows 5 and TextBoxX22 holds a new title, only the row with id 5
        ' gets that title.
        sqlCommand.Parameters.AddWithValue("@id", 客户状态.Text)
        Try
            sqlCommand.Connection.Open()
            sqlCommand.ExecuteNonQuery() '执行语句
            MessageBox.Show("成功编辑类型条目", "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Finally
            If sqlConnection.State = ConnectionState.Open Then
                sqlConnection.Close()
            End If
            ' Close may be called on a connection that is already closed, so no state check is
            ' needed here.
            sqlConnection1.Close()
            ' The selection and both edit boxes are cleared whether or not the update succeeded,
            ' so the user must pick the entry again.
            Me.TextBoxX23.Text = ""
            Me.TextBoxX22.Text = ""
            Me.客户状态.Text = ""
            加载客户状态列表()
        End Try
    End Sub

    '''''删除客户状态
    Sub 删除客户状态()
        ' Deleting needs only the key, so no name lookup and no second connection are involved.
        If 客户状态.Text = "" Then MessageBox.Show("请选择要删除的条目") : Exit Sub
        Dim sqlConnection As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        Dim sqlCommand As New SqlCommand("DELETE FROM house_kh_zt WHERE  id=@id", sqlConnection)
        sqlCommand.Parameters.AddWithValue("@id", 客户状态.Text)
        Try
            sqlCommand.Connection.Open()
            ' The affected row count is not read, so a key matching no row still reaches the
            ' success message.
            sqlCommand.ExecuteNonQuery() '执行语句
            MessageBox.Show("成功删除客户状态", "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Finally
            If sqlConnection.State = ConnectionState.Open Then
                sqlConnection.Close()
            End If
            ' The edit boxes are cleared too, because the deleted entry may be the one they were
            ' filled from.
            Me.TextBoxX23.Text = ""
            Me.TextBoxX22.Text = ""
            客户状态.Text = ""
            加载客户状态列表()
        End Try

    End Sub

    '''''添加物业类别
    Sub 添加物业类别()
        ' This follows the same check, insert and reload sequence as adding a customer status,
        ' against house_class and its class_name column.
        If Me.TextBoxX27.Text = "" Then MessageBox.Show("不能添加空记录", "警告", MessageBoxButtons.OK) : Exit Sub
        Dim sqlConnection1 As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        sqlConnection1.Open()
        Dim sqlCommand1 As SqlCommand
        '判断是否已存在条目
        sqlCommand1 = New SqlCommand("select * from house_class where class_name=@name", sqlConnection1)
        sqlCommand1.Parameters.AddWithValue("@name", Me.TextBoxX27.Text)
        Dim reader As SqlDataReader
        reader = sqlCommand1.ExecuteReader()
        If reader.Read() Then sqlConnection1.Close() : MessageBox.Show("该类别已被使用，请重新设定", "警告", MessageBoxButtons.OK) : Exit Sub
        Dim sqlString As String
        sqlString = "insert house_class(class_name)values(@name)"
        ' The lookup's reader still holds sqlConnection1, so the insert runs on its own
        ' connection.
        Dim sqlConnection As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        Dim sqlCommand As New SqlCommand(sqlString, sqlConnection)
        sqlCommand.Parameters.AddWithValue("@name", Me.TextBoxX27.Text)
        Try
            sqlCommand.Connection.Open()
            sqlCommand.ExecuteNonQuery() '执行语句
            MessageBox.Show("成功添加物业类别", "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Me.TextBoxX27.Text = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Finally
            ' Closing sqlConnection1 here also releases the reader that was left open after the
            ' name lookup.
            If sqlConnection1.State = ConnectionState.Open Then
                sqlConnection1.Close()
            End If

            If sqlConnection.State = ConnectionState.Open Then
                sqlConnection.Close()
            End If
            加载物业类别列表()
        End Try
    End Sub

    '''''编辑物业类别
    Sub 编辑物业类别()
        ' TextBoxX26 and 物业类别 must both be filled, and 物业类别.Text is later bound as the key.
        If Me.TextBoxX26.Text = "" Or Me.物业类别.Text = "" Then MessageBox.Show("请先选择要编辑的条目") : Exit Sub
        If Me.TextBoxX25.Text = "" Then MessageBox.Show("请输入新名称") : Exit Sub
        Dim sqlConnection1 As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        sqlConnection1.Open()
        Dim sqlCommand1 As SqlCommand
        '判断是否已存在条目
        sqlCommand1 = New SqlCommand("select * from house_class where class_name=@name", sqlConnection1)
        sqlCommand1.Parameters.AddWithValue("@name", Me.TextBoxX25.Text)
        Dim reader As SqlDataReader
        reader = sqlCommand1.ExecuteReader()
        ' Any existing row with the new name blocks the rename, including the entry being edited.
        If reader.Read() Then sqlConnection1.Close() : MessageBox.Show("该类型条目已被使用，请重新设定", "警告", MessageBoxButtons.OK) : Exit Sub
        Dim sqlString As String
        ' Property categories are keyed by classid, not by id as in the other two tables.
        sqlString = "update house_class set class_name=@name where classid=@id"
        Dim sqlConnection As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        Dim sqlCommand As New SqlCommand(sqlString, sqlConnection)
        sqlCommand.Parameters.AddWithValue("@name", Me.TextBoxX25.Text)
        sqlCommand.Parameters.AddWithValue("@id", 物业类别.Text)
        Try
            sqlCommand.Connection.Open()
            sqlCommand.ExecuteNonQuery() '执行语句
            MessageBox.Show("成功编辑类型条目", "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Finally
            If sqlConnection.State = ConnectionState.Open Then
                sqlConnection.Close()
            End If
            ' This connection was opened before the Try and its reader was never closed, so it is
            ' closed here on every path that reaches Finally.
            sqlConnection1.Close()
            Me.TextBoxX26.Text = ""
            Me.TextBoxX25.Text = ""
            Me.物业类别.Text = ""
            加载物业类别列表()
        End Try
    End Sub

    '''''删除物业类别
    Sub 删除物业类别()
        ' The 物业类别 key alone decides which row is removed.
        If 物业类别.Text = "" Then MessageBox.Show("请选择要删除的条目") : Exit Sub
        Dim sqlConnection As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        ' Removal matches on classid, the same key column the rename uses.
        Dim sqlCommand As New SqlCommand("DELETE FROM house_class WHERE  classid=@id", sqlConnection)
        sqlCommand.Parameters.AddWithValue("@id", 物业类别.Text)
        Try
            sqlCommand.Connection.Open()
            sqlCommand.ExecuteNonQuery() '执行语句
            MessageBox.Show("成功删除物业类别", "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Finally
            If sqlConnection.State = ConnectionState.Open Then
                sqlConnection.Close()
            End If
            Me.TextBoxX26.Text = ""
            Me.TextBoxX25.Text = ""
            物业类别.Text = ""
            加载物业类别列表()
        End Try

    End Sub

    '''''添加物业用途
    Sub 添加物业用途()
        ' Property uses follow the same check, insert and reload sequence, against house_purpose
        ' and purpose_title.
        If Me.TextBoxX30.Text = "" Then MessageBox.Show("不能添加空记录", "警告", MessageBoxButtons.OK) : Exit Sub
        Dim sqlConnection1 As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        sqlConnection1.Open()
        Dim sqlCommand1 As SqlCommand
        '判断是否已存在条目
        sqlCommand1 = New SqlCommand("select * from house_purpose where purpose_title=@title", sqlConnection1)
        sqlCommand1.Parameters.AddWithValue("@title", Me.TextBoxX30.Text)
        Dim reader As SqlDataReader
        reader = sqlCommand1.ExecuteReader()
        ' A match means the use name already exists; the routine returns before the Try, so
        ' nothing is written and the list is not reloaded.
        If reader.Read() Then sqlConnection1.Close() : MessageBox.Show("该用途已被使用，请重新设定", "警告", MessageBoxButtons.OK) : Exit Sub
        Dim sqlString As String
        sqlString = "insert house_purpose(purpose_title)values(@title)"
        Dim sqlConnection As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        Dim sqlCommand As New SqlCommand(sqlString, sqlConnection)
        sqlCommand.Parameters.AddWithValue("@title", Me.TextBoxX30.Text)
        Try
            sqlCommand.Connection.Open()
            sqlCommand.ExecuteNonQuery() '执行语句
            MessageBox.Show("成功添加用途名称", "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            ' Clearing the box only on success keeps a failed name available for correction.
            Me.TextBoxX30.Text = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Finally
            If sqlConnection1.State = ConnectionState.Open Then
                sqlConnection1.Close()
            End If

            If sqlConnection.State = ConnectionState.Open Then
                sqlConnection.Close()
            End If
            加载物业用途列表()
        End Try
    End Sub

    '''''编辑物业用途
    Sub 编辑物业用途()
        ' 物业用途.Text supplies the key for the update, so it must be set along with TextBoxX29.
        If Me.TextBoxX29.Text = "" Or Me.物业用途.Text = "" Then MessageBox.Show("请先选择要编辑的条目") : Exit Sub
        If Me.TextBoxX28.Text = "" Then MessageBox.Show("请输入新名称") : Exit Sub
        Dim sqlConnection1 As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        sqlConnection1.Open()
        Dim sqlCommand1 As SqlCommand
        '判断是否已存在条目
        sqlCommand1 = New SqlCommand("select * from house_purpose where purpose_title=@title", sqlConnection1)
        sqlCommand1.Parameters.AddWithValue("@title", Me.TextBoxX28.Text)
        Dim reader As SqlDataReader
        reader = sqlCommand1.ExecuteReader()
        ' The new name is checked before the update, so renaming to an unchanged name is rejected.
        If reader.Read() Then sqlConnection1.Close() : MessageBox.Show("该类型条目已被使用，请重新设定", "警告", MessageBoxButtons.OK) : Exit Sub
        Dim sqlString As String
        ' Unlike house_class, this table is keyed by id.
        sqlString = "update house_purpose set purpose_title=@title where id=@id"
        Dim sqlConnection As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        Dim sqlCommand As New SqlCommand(sqlString, sqlConnection)
        sqlCommand.Parameters.AddWithValue("@title", Me.TextBoxX28.Text)
        sqlCommand.Parameters.AddWithValue("@id", 物业用途.Text)
        Try
            sqlCommand.Connection.Open()
            sqlCommand.ExecuteNonQuery() '执行语句
            MessageBox.Show("成功编辑类型条目", "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Finally
            If sqlConnection.State = ConnectionState.Open Then
                sqlConnection.Close()
            End If
            ' The lookup connection is closed last, after the update connection, whatever the
            ' outcome of the update.
            sqlConnection1.Close()
            Me.TextBoxX29.Text = ""
            Me.TextBoxX28.Text = ""
            物业用途.Text = ""
            加载物业用途列表()
        End Try
    End Sub


End Class
