' Manages login accounts in the users table from a form. The accounts are listed by login name,
' and selecting one fills the real-name box and the permission checkboxes from its stored row. The
' button handlers then delete that account or update its name, permissions and, optionally, its
' password. All methods build the same connection string from the four settings fields. The
' selected login name in TextBoxX3 is the shared key: delete and update act only on it, so a list
' selection must come before either button does anything useful.
Imports System.Data.SqlClient
Public Class 管理用户
    ''' <summary>
    ''' Read once per form instance. Every method joins these four values into the same server, UID,
    ''' PWD and database connection string.
    ''' </summary>
    Dim sqlserverurl = My.Settings.server
    Dim uid = My.Settings.id
    Dim pwd = My.Settings.pwd
    Dim database = My.Settings.datebase
    ''' <summary>
    ''' Rebuilds the list from scratch each time, so it can run at load and again after a delete
    ''' without leaving duplicates.
    ''' </summary>
    Public Sub 加载用户列表()
        Me.ListViewEx1.Items.Clear()
        Me.ListViewEx1.Columns.Clear()
        Dim ss As String
        ss = "server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & ""
        Dim Conn As SqlConnection = New SqlConnection(ss)
        Conn.Open()
        Dim ds1 As New DataSet
        Dim cmd As New SqlCommand("select * from users", Conn)
        Dim da As New SqlDataAdapter(cmd)
        da.Fill(ds1)
        Conn.Close()
        ' List view shows only each item's main text, so login_name is the only column visible
        ' even though the item array has three slots.
        Me.ListViewEx1.View = View.List
        Me.ListViewEx1.GridLines = False
        Dim row As DataRow
        Dim thisitem(2) As String
        Dim lsv As ListViewItem
        For Each row In ds1.Tables(0).Rows
            ' Only slot 0 is filled; the item text becomes the login name that the selection
            ' handler reads back as the lookup key.
            thisitem(0) = row("login_name").ToString
            lsv = New ListViewItem(thisitem, 0)
            Me.ListViewEx1.Items.Add(lsv)
        Next
    End Sub

    Private Sub 管理用户_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        加载用户列表()
    End Sub

    Private Sub ListViewEx1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListViewEx1.SelectedIndexChanged
        ' This event also fires when the selection is emptied; that loads nothing, and the boxes
        ' keep the last selected account. With Resume Next any failing line is skipped and the
        ' next one runs.
        If Me.ListViewEx1.SelectedItems.Count = 0 Then Exit Sub
        On Error Resume Next
        ' TextBoxX3 holds the key used later by both the delete and the update buttons.
        Me.TextBoxX3.Text = Me.ListViewEx1.SelectedItems(0).SubItems(0).Text.ToString()

        Dim selectname = Me.ListViewEx1.SelectedItems(0).SubItems(0).Text.ToString()

        Dim con1 As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        con1.Open()
        Dim cmd As New SqlCommand("select * from [users] where [login_name] = @login_name", con1)
        cmd.Parameters.AddWithValue("@login_name", selectname)
        Dim dr1 As SqlDataReader = cmd.ExecuteReader()

        If dr1.Read() Then

            Me.TextBoxX1.Text = dr1("login_username")
            ' login_quanxian is a comma-separated list of flags, where a field of exactly "Y"
            ' means the permission is granted.
            Dim quanxian_yuanshi = dr1("login_quanxian")

            ' Field index i maps to CheckBoxX(111 + i); for example, "Y,n,Y,..." checks 111,
            ' clears 112 and checks 113. Only indexes 0 to 10, 14, 16 and 17 are read.
            Dim op = Split(quanxian_yuanshi, ",")

            If op(0) = "Y" Then
                Me.CheckBoxX111.Checked = True
            Else
                Me.CheckBoxX111.Checked = False

            End If
            If op(1) = "Y" Then
                Me.CheckBoxX112.Checked = True
            Else
                Me.CheckBoxX112.Checked = False

            End If
            If op(2) = "Y" Then
                Me.CheckBoxX113.Checked = True
            Else
                Me.CheckBoxX113.Checked = False

            End If
            If op(3) = "Y" Then
                Me.CheckBoxX114.Checked = True
            Else
                Me.CheckBoxX114.Checked = False

            End If
            If op(4) = "Y" Then
                Me.CheckBoxX115.Checked = True
            Else
                Me.CheckBoxX115.Checked = False

            End If
            If op(5) = "Y" Then
                Me.CheckBoxX116.Checked = True
            Else
                Me.CheckBoxX116.Checked = False

            End If
            If op(6) = "Y" Then
                Me.CheckBoxX117.Checked = True
            Else
                Me.CheckBoxX117.Checked = False

            End If
            If op(7) = "Y" Then
                Me.CheckBoxX118.Checked = True
            Else
                Me.CheckBoxX118.Checked = False

            End If
            If op(8) = "Y" Then
                Me.CheckBoxX119.Checked = True
            Else
                Me.CheckBoxX119.Checked = False

            End If
            If op(9) = "Y" Then
                Me.CheckBoxX120.Checked = True
            Else
                Me.CheckBoxX120.Checked = False

            End If
            If op(10) = "Y" Then
                Me.CheckBoxX121.Checked = True
            Else
                Me.CheckBoxX121.Checked = False

            End If
            ' Index 14 gives 111 + 14 = 125, so the checkbox numbering keeps the same offset past
            ' the unread fields.
            If op(14) = "Y" Then
                Me.CheckBoxX125.Checked = True
            Else
                Me.CheckBoxX125.Checked = False

            End If
            If op(16) = "Y" Then
                Me.CheckBoxX127.Checked = True
            Else
                Me.CheckBoxX127.Checked = False

            End If

            If op(17) = "Y" Then
                Me.CheckBoxX128.Checked = True
            Else
                Me.CheckBoxX128.Checked = False

            End If
        End If
        ' The reader is not closed on its own; closing the connection ends this lookup.
        con1.Close()
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        ' The key is taken before the confirmation dialog, so the deleted row is whatever account
        ' was last selected.
        Dim deleteKeyinfo = Me.TextBoxX3.Text
        Dim buttonClicked As DialogResult

        buttonClicked = MsgBox("请确认是否删除该用户信息？", MsgBoxStyle.YesNo, "警告")
        If buttonClicked = Windows.Forms.DialogResult.Yes Then
            ' The delete is parameterised, so the login name is matched exactly as text rather
            ' than spliced into the SQL.
            Dim conn As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
            Dim cmd As New SqlCommand("delete from [users] where [login_name] = @login_name", conn)
            cmd.Parameters.AddWithValue("@login_name", deleteKeyinfo)
            Try
                conn.Open()
                cmd.ExecuteReader()
                MessageBox.Show("删除用户信息成功", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Finally
                ' Runs after success or failure alike. It reloads the list and clears every box,
                ' which empties TextBoxX3 so the save button refuses to act until a new account is
                ' selected.
                conn.Close()
                加载用户列表()
                Me.TextBoxX1.Text = ""
                Me.TextBoxX2.Text = ""
                Me.TextBoxX3.Text = ""
                Me.CheckBoxX111.Checked = False
                Me.CheckBoxX112.Checked = False
                Me.CheckBoxX113.Checked = False
                Me.CheckBoxX114.Checked = False
                Me.CheckBoxX115.Checked = False
                Me.CheckBoxX116.Checked = False
                Me.CheckBoxX117.Checked = False
                Me.CheckBoxX118.Checked = False
                Me.CheckBoxX119.Checked = False
                Me.CheckBoxX120.Checked = False
                Me.CheckBoxX121.Checked = False
                Me.CheckBoxX125.Checked = False
                Me.CheckBoxX127.Checked = False
                Me.CheckBoxX128.Checked = False

            End Try
        End If
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Dim pass As String
        ' Builds an 18-field string in the same order the selection handler reads. Fields 11, 12,
        ' 13 and 15 are always written as "n", because no checkbox feeds them.
        Dim new_permit As String = Me.CheckBoxX111.CheckValue + "," + Me.CheckBoxX112.CheckValue + "," + Me.CheckBoxX113.CheckValue + "," + _
        Me.CheckBoxX114.CheckValue + "," + Me.CheckBoxX115.CheckValue + "," + Me.CheckBoxX116.CheckValue + "," + Me.CheckBoxX117.CheckValue + "," + _
        Me.CheckBoxX118.CheckValue + "," + Me.CheckBoxX119.CheckValue + "," + Me.CheckBoxX120.CheckValue + "," + Me.CheckBoxX121.CheckValue + ",n,n,n," + Me.CheckBoxX125.CheckValue + ",n," + Me.CheckBoxX127.CheckValue + "," + Me.CheckBoxX128.CheckValue + ""

        ' An empty key means nothing is selected, for example right after a delete cleared the
        ' boxes.
        If Me.TextBoxX3.Text = "" Then
            MessageBox.Show("请选择要编辑的用户")
            Return
        End If

        If Me.TextBoxX1.Text = "" Then
            MessageBox.Show("请输入真实姓名")
            Return
        End If

        ' An empty password box means keep the existing password. Only the name and permissions
        ' are updated, and the handler returns here.
        If Me.TextBoxX2.Text = "" Then

            Dim app = "update users set login_username=@login_username,login_quanxian=@login_quanxian where login_name=@login_name"

            Dim conB As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
            Dim cmdB As New SqlCommand(app, conB)
            cmdB.Parameters.AddWithValue("@login_username", Me.TextBoxX1.Text)
            cmdB.Parameters.AddWithValue("@login_quanxian", new_permit)
            cmdB.Parameters.AddWithValue("@login_name", Me.TextBoxX3.Text)
            Try
                cmdB.Connection.Open()
                cmdB.ExecuteNonQuery()
                MessageBox.Show("修改成功")


            Catch ex As Exception
                MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Finally
                cmdB.Connection.Close()

            End Try
            Return
        Else
            ' A typed password is stored only after passing through 索唐加密.mySHA, so the column
            ' holds that function's output, not the entry.
            pass = 索唐加密.mySHA(Me.TextBoxX2.Text())

        End If
        ' Same update as the password-free branch plus login_password. It is reached only when
        ' TextBoxX2 was non-empty.
        Dim appAll = "update users set login_username=@login_username,login_quanxian=@login_quanxian,login_password=@login_password where login_name=@login_name"

        Dim conC As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        Dim cmdC As New SqlCommand(appAll, conC)
        cmdC.Parameters.AddWithValue("@login_username", Me.TextBoxX1.Text)
        cmdC.Parameters.AddWithValue("@login_quanxian", new_permit)
        cmdC.Parameters.AddWithValue("@login_password", pass)
        cmdC.Parameters.AddWithValue("@login_name", Me.TextBoxX3.Text)
        Try
            cmdC.Connection.Open()
            cmdC.ExecuteNonQuery()
            MessageBox.Show("修改成功")


        Catch ex As Exception
            MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            ' Closed in Finally, so the connection is released even when the update throws and the
            ' error message is shown.
            cmdC.Connection.Close()
        End Try
    End Sub

End Class
