' Form methods that maintain four lookup tables (house_zt, house_qy, house_lx and house_zx) by
' adding, renaming or deleting rows, reading their input from text boxes and writing through
' parameterized SQL. Every method builds its connection string from the class fields sqlserverurl,
' uid, pwd and database, and opens its own connections rather than sharing one. Add and rename
' first query, on one connection, for an existing row with the requested title. Only if none is
' found do they write, on a second connection, while the first still holds its open reader. After
' each write attempt the matching list-loading method refreshes the display.
Imports System.Windows.Forms
Imports System.Data.SqlClient
Partial Public Class 系统设定
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    ''' <summary>
    ''' Renames the house_zt row whose zt_id is in 状态设定.Text to the title in TextBoxX6. TextBoxX5
    ''' must also be non-empty, though its value is never sent to the database. A title that already
    ''' exists anywhere in the table blocks the rename, including the row's own current title, so
    ''' renaming a row to its present name is refused.
    ''' </summary>
    Public Sub 编辑状态()
        ' The checks compare only with "", so whitespace-only text passes and reaches the query.
        If Me.TextBoxX5.Text = "" Or 状态设定.Text = "" Then
            MessageBox.Show("请先选择要编辑的状态名称")
        ElseIf TextBoxX6.Text = "" Then
            MessageBox.Show("请输入新名称")
        Else
            ' The connection string is rebuilt from the class fields on every call, so connection
            ' settings change only through those fields.
            Dim mysqlConnection As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
            ' This Open and the reader below sit outside any Try. A connection or query failure
            ' here propagates to the caller, and no field is cleared.
            mysqlConnection.Open()
            Dim mySqlcomm As New SqlCommand("select * from house_zt where zt_title=@title", mysqlConnection)
            mySqlcomm.Parameters.AddWithValue("@title", TextBoxX6.Text)
            Dim mysqlreader As SqlDataReader = mySqlcomm.ExecuteReader()
            ' Any returned row means the title is taken; ids are not compared.
            If mysqlreader.Read() Then
                MessageBox.Show("该状态已被使用，请重新设定", "警告", MessageBoxButtons.OK)
            Else
                ' Example: with TextBoxX6 = "T" and 状态设定 = "3", the check finds no "T" row, so
                ' this sets zt_title to "T" on the row whose zt_id is 3.
                Dim sSql As String = "update house_zt set zt_title=@title where zt_id=@id"
                ' The update runs on a separate connection because the first one still has the
                ' reader from the check open.
                Dim sqlCon As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
                Dim sCmd As New SqlCommand(sSql, sqlCon)
                sCmd.Parameters.AddWithValue("@title", TextBoxX6.Text)
                sCmd.Parameters.AddWithValue("@id", 状态设定.Text)
                Try
                    sCmd.Connection.Open()
                    sCmd.ExecuteNonQuery()
                    MessageBox.Show("成功编辑房屋状态", "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Finally
                    ' The Finally runs whether the update succeeded or threw. The inputs and the
                    ' selected id are cleared and the list reloaded either way, so after a failure
                    ' the user must select the row again.
                    If sqlCon.State = ConnectionState.Open Then sqlCon.Close()
                    TextBoxX5.Text = ""
                    TextBoxX6.Text = ""
                    状态设定.Text = ""
                    加载状态列表()
                End Try
            End If
            ' Closing the check connection also ends its reader. This runs on both the duplicate
            ' path and the update path.
            mysqlConnection.Close()
        End If
    End Sub
    ''' <summary>
    ''' Same flow as 编辑状态, applied to house_qy: the qy_id comes from 房屋区域.Text and the new title
    ''' from TextBoxX9, while TextBoxX8 is required but not sent. Example: qy_id 4 with the new
    ''' title "E" checks for an "E" row and, if none matches, updates row 4.
    ''' </summary>
    Public Sub 编辑区域()
        If Me.TextBoxX8.Text = "" Or 房屋区域.Text = "" Then
            MessageBox.Show("请先选择要编辑的条目")
        ElseIf TextBoxX9.Text = "" Then
            MessageBox.Show("请输入新名称")
        Else
            Dim mysqlConnection As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
            mysqlConnection.Open()
            Dim mySqlcomm As New SqlCommand("select * from house_qy where qy_title=@title", mysqlConnection)
            mySqlcomm.Parameters.AddWithValue("@title", TextBoxX9.Text)
            Dim mysqlreader As SqlDataReader = mySqlcomm.ExecuteReader()
            If mysqlreader.Read() Then
                MessageBox.Show("该状态已被使用，请重新设定", "警告", MessageBoxButtons.OK)
            Else
                Dim sSql As String = "update house_qy set qy_title=@title where qy_id=@id"
                Dim sqlCon As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
                Dim sCmd As New SqlCommand(sSql, sqlCon)
                sCmd.Parameters.AddWithValue("@title", TextBoxX9.Text)
                sCmd.Parameters.AddWithValue("@id", 房屋区域.Text)
                Try
                    sCmd.Connection.Open()
                    sCmd.ExecuteNonQuery()
                    MessageBox.Show("成功编辑房屋区域", "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Finally
                    If sqlCon.State = ConnectionState.Open Then sqlCon.Close()
                    TextBoxX8.Text = ""
                    TextBoxX9.Text = ""
                    房屋区域.Text = ""
                    加载区域列表()
                End Try
            End If
            mysqlConnection.Close()
        End If
    End Sub
    ''' <summary>
    ''' Deletes by id alone, with no title check and a single connection. The affected-row count
    ''' from ExecuteNonQuery is not read, so an id matching no row still reaches the success
    ''' message. It clears TextBoxX8 and TextBoxX9 as well as the id, the same fields 编辑区域 uses.
    ''' </summary>
    Public Sub 删除区域()
        If 房屋区域.Text = "" Then
            MessageBox.Show("请选择要删除的条目")
        Else
            Dim sqlSentence As String = "DELETE FROM house_qy WHERE  qy_id=@id"
            Dim con As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
            Dim sc As New SqlCommand(sqlSentence, con)
            sc.Parameters.AddWithValue("@id", 房屋区域.Text)
            Try
                sc.Connection.Open()
                sc.ExecuteNonQuery()
                MessageBox.Show("成功删除房屋区域", "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Finally
                If con.State = ConnectionState.Open Then con.Close()
                TextBoxX8.Text = ""
                TextBoxX9.Text = ""
                房屋区域.Text = ""
                加载区域列表()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Inserts TextBoxX7's text as a new qy_title unless a row with that title already exists. No
    ''' qy_id value is supplied in the insert.
    ''' </summary>
    Public Sub 添加区域()
        If Me.TextBoxX7.Text = "" Then
            MessageBox.Show("不能添加空记录", "警告", MessageBoxButtons.OK)
        Else
            Dim mysqlConnection As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
            mysqlConnection.Open()
            Dim mySqlcomm As New SqlCommand("select * from house_qy where qy_title=@title", mysqlConnection)
            mySqlcomm.Parameters.AddWithValue("@title", TextBoxX7.Text)
            Dim mysqlreader As SqlDataReader = mySqlcomm.ExecuteReader()
            ' When the title exists, the method shows the warning and skips both the insert and
            ' the list reload, leaving TextBoxX7 as typed.
            If mysqlreader.Read() Then
                MessageBox.Show("该区域名称已被使用，请重新设定", "警告", MessageBoxButtons.OK)
            Else
                Dim sSql As String = "insert house_qy(qy_title)values(@title)"
                Dim sqlCon As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
                Dim sCmd As New SqlCommand(sSql, sqlCon)
                sCmd.Parameters.AddWithValue("@title", TextBoxX7.Text)
                Try
                    sCmd.Connection.Open()
                    sCmd.ExecuteNonQuery()
                    MessageBox.Show("成功添加房屋区域", "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    ' The input box is cleared only after a successful insert.
                    TextBoxX7.Text = ""
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Finally
                    ' Unlike the rename methods, this Finally also closes the check connection.
                    ' The Close after End If then runs on an already closed connection, which
                    ' SqlConnection treats as having no further effect.
                    If mysqlConnection.State = ConnectionState.Open Then mysqlConnection.Close()
                    If sqlCon.State = ConnectionState.Open Then sqlCon.Close()
                    加载区域列表()
                End Try
            End If
            mysqlConnection.Close()
        End If
    End Sub

    ''' <summary>
    ''' Same add flow as 添加区域, applied to house_lx. It matches and inserts on the house_lxt column
    ''' using TextBoxX10, then refreshes with 加载类型列表.
    ''' </summary>
    Public Sub 添加类型()
        If Me.TextBoxX10.Text = "" Then
            MessageBox.Show("不能添加空记录", "警告", MessageBoxButtons.OK)
        Else
            Dim mysqlConnection As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
            mysqlConnection.Open()
            Dim mySqlcomm As New SqlCommand("select * from house_lx where house_lxt=@title", mysqlConnection)
            mySqlcomm.Parameters.AddWithValue("@title", TextBoxX10.Text)
            Dim mysqlreader As SqlDataReader = mySqlcomm.ExecuteReader()
            If mysqlreader.Read() Then
                MessageBox.Show("该类型名称已被使用，请重新设定", "警告", MessageBoxButtons.OK)
            Else
                Dim sSql As String = "insert house_lx(house_lxt)values(@title)"
                Dim sqlCon As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
                Dim sCmd As New SqlCommand(sSql, sqlCon)
                sCmd.Parameters.AddWithValue("@title", TextBoxX10.Text)
                Try
                    sCmd.Connection.Open()
                    sCmd.ExecuteNonQuery()
                    MessageBox.Show("成功添加房屋类型", "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    TextBoxX10.Text = ""
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Finally
                    If mysqlConnection.State = ConnectionState.Open Then mysqlConnection.Close()
                    If sqlCon.State = ConnectionState.Open Then sqlCon.Close()
                    加载类型列表()
                End Try
            End If
            mysqlConnection.Close()
        End If
    End Sub
    ''' <summary>
    ''' Renames a house_lx row. The key column is house_id, taken from 房屋类型.Text, and the new
    ''' house_lxt comes from TextBoxX12. TextBoxX11 must be non-empty but is not sent.
    ''' </summary>
    Public Sub 编辑类型()
        If Me.TextBoxX11.Text = "" Or 房屋类型.Text = "" Then
            MessageBox.Show("请先选择要编辑的条目")
        ElseIf TextBoxX12.Text = "" Then
            MessageBox.Show("请输入新名称")
        Else
            Dim mysqlConnection As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
            mysqlConnection.Open()
            Dim mySqlcomm As New SqlCommand("select * from house_lx where house_lxt=@title", mysqlConnection)
            mySqlcomm.Parameters.AddWithValue("@title", TextBoxX12.Text)
            Dim mysqlreader As SqlDataReader = mySqlcomm.ExecuteReader()
            If mysqlreader.Read() Then
                MessageBox.Show("该状态已被使用，请重新设定", "警告", MessageBoxButtons.OK)
            Else
                ' The title check above covers every house_lx row, so the new name must differ
                ' from all current names, including this row's own.
                Dim sSql As String = "update house_lx set house_lxt=@title where house_id=@id"
                Dim sqlCon As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
                Dim sCmd As New SqlCommand(sSql, sqlCon)
                sCmd.Parameters.AddWithValue("@title", TextBoxX12.Text)
                sCmd.Parameters.AddWithValue("@id", 房屋类型.Text)
                Try
                    sCmd.Connection.Open()
                    sCmd.ExecuteNonQuery()
                    MessageBox.Show("成功编辑房屋类型", "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Finally
                    If sqlCon.State = ConnectionState.Open Then sqlCon.Close()
                    TextBoxX11.Text = ""
                    TextBoxX12.Text = ""
                    房屋类型.Text = ""
                    加载类型列表()
                End Try
            End If
            mysqlConnection.Close()
        End If
    End Sub
    ''' <summary>
    ''' Add flow for house_zx on zx_title from TextBoxX13, refreshing with 加载装修列表. A duplicate title
    ''' stops before any insert, and the typed text stays in the box.
    ''' </summary>
    Public Sub 添加装修()
        If Me.TextBoxX13.Text = "" Then
            MessageBox.Show("不能添加空记录", "警告", MessageBoxButtons.OK)
        Else
            Dim mysqlConnection As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
            mysqlConnection.Open()
            Dim mySqlcomm As New SqlCommand("select * from house_zx where zx_title=@title", mysqlConnection)
            mySqlcomm.Parameters.AddWithValue("@title", TextBoxX13.Text)
            Dim mysqlreader As SqlDataReader = mySqlcomm.ExecuteReader()
            If mysqlreader.Read() Then
                MessageBox.Show("该类型名称已被使用，请重新设定", "警告", MessageBoxButtons.OK)
            Else
                Dim sSql As String = "insert house_zx(zx_title)values(@title)"
                Dim sqlCon As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
                Dim sCmd As New SqlCommand(sSql, sqlCon)
                sCmd.Parameters.AddWithValue("@title", TextBoxX13.Text)
                Try
                    sCmd.Connection.Open()
                    sCmd.ExecuteNonQuery()
                    MessageBox.Show("成功添加装修项目", "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    TextBoxX13.Text = ""
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Finally
                    If mysqlConnection.State = ConnectionState.Open Then mysqlConnection.Close()
                    If sqlCon.State = ConnectionState.Open Then sqlCon.Close()
                    加载装修列表()
                End Try
            End If
            mysqlConnection.Close()
        End If
    End Sub

End Class
