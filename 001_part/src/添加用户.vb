' Adds a new user from this form. It checks the password, login name and real-name boxes, then
' builds a comma-separated permission string from the check boxes plus fixed flags. It passes the
' password through mySHA and inserts one row into the users table with a parameterized command.
' Connection details come from the settings fields below, and the outcome or any exception text is
' shown in a message box.
Imports System.Data.SqlClient
Imports 房产中介管理系统.索唐加密
Public Class 添加用户
    ''' <summary>
    ''' Connection-string parts, read from application settings when the form instance is created.
    ''' </summary>
    Dim sqlserverurl = My.Settings.server
    Dim uid = My.Settings.id
    Dim pwd = My.Settings.pwd
    Dim database = My.Settings.datebase
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        If TextBoxX2.Text = "" Then
            MessageBox.Show("密码不能为空")
            Exit Sub
        End If
        If TextBoxX3.Text = "#*123@" Then
            MessageBox.Show("非法用户，用户名中不能含有符号")
            Exit Sub
        End If
        If TextBoxX2.Text = "#*123@" Then
            MessageBox.Show("非法用户，密码中不能含有符号")
            Exit Sub
        End If
        ' Builds 18 flags: position 10 is always "Y", positions 12–14 and 16 are always "n", and
        ' every other position is a check box's CheckValue.
        Dim quanxian As String = CheckBoxX111.CheckValue + "," + CheckBoxX112.CheckValue + "," + CheckBoxX113.CheckValue + "," + CheckBoxX114.CheckValue + "," + CheckBoxX115.CheckValue + "," + CheckBoxX116.CheckValue + "," + CheckBoxX117.CheckValue + "," + CheckBoxX118.CheckValue + "," + CheckBoxX119.CheckValue + "," + "Y" + "," + CheckBoxX121.CheckValue + "," + "n" + "," + "n" + "," + "n" + "," + CheckBoxX125.CheckValue + "," + "n" + "," + CheckBoxX127.CheckValue + "," + CheckBoxX128.CheckValue + ""
        Dim pwda As String = mySHA(TextBoxX2.Text)
        If TextBoxX3.Text = "" Then
            MessageBox.Show("用户名不能为空")
            Exit Sub

        End If
        If TextBoxX1.Text = "" Then
            MessageBox.Show(" 真实姓名不能为空")
            Exit Sub
        End If
        Dim sqlstring As String = "insert users(login_name,login_quanxian,login_password,login_username)" + "values(@login_name,@login_quanxian,@login_password,@login_username)"
        Dim conn As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        Dim sqlcmd As New SqlCommand(sqlstring, conn)
        sqlcmd.Parameters.AddWithValue("@login_name", TextBoxX3.Text)
        sqlcmd.Parameters.AddWithValue("@login_quanxian", quanxian)
        ' Only the mySHA result is stored, never the typed password.
        sqlcmd.Parameters.AddWithValue("@login_password", pwda)
        sqlcmd.Parameters.AddWithValue("@login_username", TextBoxX1.Text)
        Try
            sqlcmd.Connection.Open()
            sqlcmd.ExecuteNonQuery()
            MessageBox.Show("成功添加新用户", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            ' Open can fail inside the Try, so Close runs only when the connection actually
            ' opened.
            If conn.State = ConnectionState.Open Then
                conn.Close()
            End If

        End Try

    End Sub
End Class
