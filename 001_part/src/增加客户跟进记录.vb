' Saves a follow-up entry for a customer and then reloads that customer's follow-ups into a grid.
' The button handler checks that the method and content fields are filled, inserts a row into
' house_khgj with the reminder settings and a fixed status, and then queries the same table by
' customer number. The query result is bound to a grid on a new 客户跟进管理 instance. The insert and
' the reload each build their own connection string from the four settings fields.
Imports System.Data.SqlClient

Public Class 增加客户跟进记录
    ''' <summary>
    ''' These values are read from My.Settings when the form instance is constructed, so later
    ''' settings changes only reach newly created instances.
    ''' </summary>
    Dim sqlserverurl = My.Settings.server
    Dim uid = My.Settings.id
    Dim pwd = My.Settings.pwd
    Dim database = My.Settings.datebase

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Dim tjcz As String
        ' The checks are nested: an empty method is reported first, content is only checked once a
        ' method is present, and no row is written unless both are non-empty.
        If 跟进方式.Text = "" Then
            MessageBox.Show("跟进方式必须填写")
        Else
            If 跟进内容.Text = "" Then
                MessageBox.Show("跟进内容必须填写")
            Else
                ' Only the status is a literal; every other value goes through a parameter, which
                ' keeps the text box contents out of the SQL string.
                tjcz = "insert house_khgj(跟进时间,跟进人员,跟进方式,跟进内容,对应客户编号,是否提醒,提醒类型,提醒时间,跟进状态)values(@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,'跟进中')"
                Dim mainConn As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")

                '创建数据库操作命令对象(包含：数据库SQL语句，连接对象)
                Dim sqlComm As New SqlCommand(tjcz, mainConn)
                ' The time fields are passed as strings, so any conversion happens on the server
                ' during ExecuteNonQuery, inside the Try.
                sqlComm.Parameters.AddWithValue("@p1", 跟进时间.Text)
                ' Concatenating with "" turns a Nothing name into an empty string.
                sqlComm.Parameters.AddWithValue("@p2", "" & 登陆用户记录.真实姓名)
                sqlComm.Parameters.AddWithValue("@p3", 跟进方式.Text)
                sqlComm.Parameters.AddWithValue("@p4", 跟进内容.Text)
                sqlComm.Parameters.AddWithValue("@p5", 客户编号.Text)
                ' CStr on a Boolean yields "True" or "False", and that text is stored in 是否提醒.
                sqlComm.Parameters.AddWithValue("@p6", CStr(提醒设定.Checked))
                sqlComm.Parameters.AddWithValue("@p7", 提醒类型.Text)
                sqlComm.Parameters.AddWithValue("@p8", 提醒时间.Text)

                Try
                    '打开数据库连接
                    sqlComm.Connection.Open()

                    '执行数据库操作
                    sqlComm.ExecuteNonQuery()
                    MessageBox.Show("添加成功", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' Hide keeps this form instance alive instead of disposing it; after a failed
                    ' insert the form stays open for correction.
                    Me.Hide()

                Catch ex As Exception '响应异常
                    MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Finally '结束关闭连接

                    '判断是不是已经开启连接，是的话，关闭连接
                    If mainConn.State = ConnectionState.Open Then
                        mainConn.Close()
                    End If

                    ' This runs in Finally, so the reload happens after a failed insert as well,
                    ' and exceptions raised here are outside the Catch above.
                    Dim form As New 客户跟进管理


                    '第一步-------------准备连接数据库--------------------------------------
                    Dim sqlConnection1 As New SqlConnection()

                    '-----指定连接字符串---------
                    sqlConnection1.ConnectionString = "server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & ""

                    '第二步--打开数据库-------------------------------------------------
                    sqlConnection1.Open()

                    '第三步-------------构造数据库检索所要用到的SQL语言指令---------------
                    Dim sqlDataAdapter1 As New SqlDataAdapter("SELECT [跟进时间],[跟进人员] ,[跟进方式],[跟进内容] FROM [house_khgj] where  对应客户编号= @khbh", sqlConnection1)
                    ' The filter uses the same customer number text as the insert, so the grid
                    ' lists only that customer's rows.
                    sqlDataAdapter1.SelectCommand.Parameters.AddWithValue("@khbh", 客户编号.Text)

                    '第四步-------------通过查询将新的数据读入到内存中的新表------------
                    Dim dataTable1 As New DataTable()

                    sqlDataAdapter1.Fill(dataTable1)

                    '第五步-------------将新的数据显示在界面上-----------------------
                    form.DataGridViewX2.DataSource = dataTable1
                    ' The indexes follow the SELECT column order: 0 is 跟进时间 and 3 is 跟进内容.
                    form.DataGridViewX2.Columns.Item(0).Width = 200
                    form.DataGridViewX2.Columns.Item(3).Width = 300

                    '第六步----------关闭数据库----------------------------------------
                    sqlConnection1.Close()

                End Try

            End If
        End If
    End Sub
    ''' <summary>
    ''' The checkbox state is only read when saving, through CStr in the insert parameters.
    ''' </summary>
    Private Sub CheckBoxX1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 提醒设定.CheckedChanged

    End Sub
End Class
