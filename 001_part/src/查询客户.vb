' Lets the user search customer rows in HOUSE_KEHU, list them in DataGridViewX1, and click a row
' to load its full record into four text boxes. Every query opens its own SqlConnection built from
' the four settings fields below and closes it at the end. The grid's hidden first column holds
' [ID], which the click handler reads back to fetch the whole row. Contact details in TextBoxX3
' stay hidden until ButtonX2 checks the logged-in user's password; Timer1 then hides them again,
' and 登陆用户记录.保密信息 tracks whether they are unlocked.
Imports System.Data.SqlClient
Public Class 查询客户
    ''' <summary>
    ''' These values are read from My.Settings once, when the form is created, so later settings
    ''' changes don't reach a form that is already open.
    ''' </summary>
    Dim sqlserverurl = My.Settings.server
    Dim uid = My.Settings.id
    Dim pwd = My.Settings.pwd
    Dim database = My.Settings.datebase

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' An empty search box lists every row; otherwise CheckBoxX1 is tested before CheckBoxX3,
        ' and if neither is checked nothing runs and the grid keeps its previous result.
        If TextBoxX1.Text = "" Then
            Dim sc As New SqlConnection

            sc.ConnectionString = "server=" & sqlserverurl & ";" & "UID=" & uid & ";" & "PWD=" & pwd & "; " & "database=" & database & ""
            sc.Open()
            ' No ORDER BY here, so row order is whatever the server returns.
            Dim dataAdapter = New SqlDataAdapter("SELECT [ID],[客户编号] ,[来源],[状态],[物业名称],[物业用途] ,[物业类别],[装修程度],[所在区域],[需求状态]  FROM [HOUSE_KEHU]", sc)
            Dim dataTable = New DataTable()
            dataAdapter.Fill(dataTable)
            DataGridViewX1.DataSource = dataTable
            ' Column 0 is [ID]; it is hidden but DataGridViewX1_CellClick reads Cells(0), so [ID]
            ' must stay first in every SELECT in this handler.
            DataGridViewX1.Columns(0).Visible = False


            sc.Close()
        Else
            If CheckBoxX1.Checked = True Then
                Dim sc As New SqlConnection

                sc.ConnectionString = "server=" & sqlserverurl & ";" & "UID=" & uid & ";" & "PWD=" & pwd & "; " & "database=" & database & ""
                sc.Open()
                ' The keyword is matched against the nine columns joined end to end, so it can
                ' span a field boundary: if [来源] ends in "A" and [状态] starts with "B", the keyword
                ' "AB" matches. Under SQL Server's default null handling, a NULL in any of these
                ' columns makes the joined string NULL and the row never matches.
                Dim dataAdapter = New SqlDataAdapter("SELECT [ID],[客户编号] ,[来源],[状态],[物业名称],[物业用途] ,[物业类别],[装修程度],[所在区域],[需求状态]  FROM [HOUSE_KEHU] where [客户编号]+[来源]+[状态]+[物业名称]+[物业用途]+[物业类别]+[装修程度]+[所在区域]+[需求状态] like '%' + @keyword + '%'  order by [客户编号] desc ", sc)
                ' The keyword goes in as a parameter, but % or _ typed by the user still act as
                ' LIKE wildcards.
                dataAdapter.SelectCommand.Parameters.AddWithValue("@keyword", TextBoxX1.Text)
                Dim dataTable = New DataTable()
                dataAdapter.Fill(dataTable)
                DataGridViewX1.DataSource = dataTable
                DataGridViewX1.Columns(0).Visible = False


                sc.Close()
            ElseIf CheckBoxX3.Checked = True Then
                Dim sc As New SqlConnection

                sc.ConnectionString = "server=" & sqlserverurl & ";" & "UID=" & uid & ";" & "PWD=" & pwd & "; " & "database=" & database & ""
                sc.Open()
                ' Same filter as the CheckBoxX1 branch; only the sort differs, newest [id] first.
                Dim dataAdapter = New SqlDataAdapter("SELECT [ID],[客户编号] ,[来源],[状态],[物业名称],[物业用途] ,[物业类别],[装修程度],[所在区域],[需求状态]  FROM [HOUSE_KEHU] where [客户编号]+[来源]+[状态]+[物业名称]+[物业用途]+[物业类别]+[装修程度]+[所在区域]+[需求状态] like '%' + @keyword + '%'  order by [id] desc ", sc)
                dataAdapter.SelectCommand.Parameters.AddWithValue("@keyword", TextBoxX1.Text)
                Dim dataTable = New DataTable()
                dataAdapter.Fill(dataTable)
                DataGridViewX1.DataSource = dataTable
                DataGridViewX1.Columns(0).Visible = False


                sc.Close()

            End If

        End If

    End Sub
    ''' <summary>
    ''' Shared, so every open instance of this form counts into the same tick total.
    ''' </summary>
    Private Shared timeS As Integer = 0
    Private Sub DataGridViewX1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX1.CellClick
        If DataGridViewX1.CurrentRow Is Nothing Then
            Exit Sub
        End If

        ' A Nothing value is sent as DBNull below; "= NULL" matches no row, so the Else branch
        ' clears the boxes.
        Dim userid As Object = DataGridViewX1.CurrentRow.Cells(0).Value
        Dim reader As SqlDataReader
        Dim sqlcom As SqlCommand
        Dim myconn As New SqlConnection(("server=" & sqlserverurl & ";" & "UID=" & uid & ";" & "PWD=" & pwd & "; " & "database=" & database & ""))

        myconn.Open()
        sqlcom = New SqlCommand("SELECT *  FROM house_KEHU where [id] = @id", myconn)
        sqlcom.Parameters.AddWithValue("@id", If(userid, DBNull.Value))

        reader = sqlcom.ExecuteReader()

        If reader.Read = True Then
            TextBoxX2.Text = "客户编号：" + reader("客户编号") + vbCrLf + "客户来源：" + reader("来源") + vbCrLf + "客户状态：" + reader("状态") + vbCrLf + "物业名称：" + reader("物业名称") + vbCrLf + "物业用途：" + reader("物业用途") + vbCrLf + "物业类别：" + reader("物业类别") + vbCrLf + "装修程度：" + reader("装修程度") + vbCrLf + "具体地点：" + reader("具体地址") + vbCrLf + "所在区域：" + reader("所在区域") + vbCrLf + "房屋类型：" + reader("房屋类型")
            ' Only 租购, 求租 and 求购 fill TextBoxX4; any other value leaves the text from the
            ' previously clicked row in place.
            If reader("需求状态") = "租购" Then
                TextBoxX4.Text = "房间数量：" + reader("房间数量") + vbCrLf + "建筑面积：" + reader("建筑面积") + vbCrLf + "建成年份：" + reader("建成年份") + vbCrLf + "求租价：" + reader("求租价") + vbCrLf + "求租说明：" + reader("求租说明") + vbCrLf + "求购价：" + reader("求购价") + vbCrLf + "求购说明：" + reader("求购说明") + vbCrLf + "详细信息：" + reader("详细信息")
            ElseIf reader("需求状态") = "求租" Then
                TextBoxX4.Text = "房间数量：" + reader("房间数量") + vbCrLf + "建筑面积：" + reader("建筑面积") + vbCrLf + "建成年份：" + reader("建成年份") + vbCrLf + "求租价：" + reader("求租价") + vbCrLf + "求租说明：" + reader("求租说明")
            ElseIf reader("需求状态") = "求购" Then
                TextBoxX4.Text = "房间数量：" + reader("房间数量") + vbCrLf + "建筑面积：" + reader("建筑面积") + vbCrLf + "建成年份：" + reader("建成年份") + vbCrLf + "求购价：" + reader("求购价") + vbCrLf + "求购说明：" + reader("求购说明") + vbCrLf + "详细信息：" + reader("详细信息")
            End If

            ' TextBoxX3 is filled on every click whether or not it is visible; ButtonX2_Click and
            ' Timer1_Tick only toggle its visibility.
            TextBoxX3.Text = "客户姓名：" + reader("客户姓名") + vbCrLf + "联系电话：" + reader("联系电话") + vbCrLf + "联系手机：" + reader("联系手机") + vbCrLf + "联系地址：" + reader("联系地址") + vbCrLf + "备注说明：" + reader("备注说明")


            TextBoxX5.Text = reader("详细信息")
        Else
            TextBoxX3.Text = ""
            TextBoxX5.Text = ""
            TextBoxX4.Text = ""
            TextBoxX2.Text = ""

        End If

        myconn.Close()
    End Sub

    Private Sub TextBoxX2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxX2.KeyPress
        ' Leaving Handled False lets every keystroke reach the box, so these four boxes stay
        ' editable.
        e.Handled = False
    End Sub

    Private Sub TextBoxX3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxX3.KeyPress
        e.Handled = False
    End Sub

    Private Sub TextBoxX4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxX4.KeyPress
        e.Handled = False
    End Sub

    Private Sub TextBoxX5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxX5.KeyPress
        e.Handled = False
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Dim sha1 As String
        ' The entered password is passed through 索唐加密.mySHA, so [login_password] must hold values
        ' in that same hashed form for a match.
        sha1 = 索唐加密.mySHA(TextBoxX6.Text)

        Dim myconn As New SqlConnection(("server=" & sqlserverurl & ";" & "UID=" & uid & ";" & "PWD=" & pwd & "; " & "database=" & database & ""))
        myconn.Open()

        Dim sqlcom As New SqlCommand("select * from [users] where [login_name] = @login_name and [login_password]=@login_password", myconn)
        ' The user name comes from 登陆用户记录 rather than this form; If(..., "") sends an empty string
        ' when it is Nothing.
        sqlcom.Parameters.AddWithValue("@login_name", If(登陆用户记录.用户名, ""))
        sqlcom.Parameters.AddWithValue("@login_password", If(sha1, ""))
        Dim reader As SqlDataReader
        reader = sqlcom.ExecuteReader()

        ' Any matching row unlocks the details; no other column of [users] is checked.
        If reader.Read() = True Then
            LabelX2.Visible = False
            TextBoxX6.Visible = False
            ButtonX2.Visible = False
            TextBoxX3.Visible = True

            登陆用户记录.保密信息 = "1"
            Timer1.Start()
            Timer1.Enabled = True

        Else
            MessageBox.Show("密码输入错误。无法继续查看")
            登陆用户记录.保密信息 = "0"


        End If

        myconn.Close()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' One count per tick; timeS is reset only when it reaches the limit.
        timeS = timeS + 1

        ' The limit is 1800 ticks, so the wall-clock time before relocking depends on Timer1's
        ' Interval.
        If timeS >= 1800 Then
            登陆用户记录.保密信息 = "0"

            LabelX2.Visible = True
            TextBoxX6.Visible = True
            ButtonX2.Visible = True
            TextBoxX3.Visible = False

            Timer1.Stop()
            Timer1.Enabled = False
            timeS = 0
        End If
        ' The password box is cleared on every tick, not just when the limit is reached.
        TextBoxX6.Text = ""
    End Sub

    ''' <summary>
    ''' Closing the form locks the details, so the unlocked state never outlives this window.
    ''' </summary>
    Private Sub 查询客户_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        登陆用户记录.保密信息 = "0"
    End Sub
End Class
