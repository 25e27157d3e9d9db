' Saves an edited client-demand record to house_kehu and lists or searches those records in
' DataGridViewX1. update_kehu reads the form, joins paired from/to boxes into "A→B" strings, and
' writes all fields with a parameterized UPDATE keyed by the id in Command1. ButtonX1_Click fills
' the grid with summary columns, either every row or rows whose joined text contains the keyword.
' Both methods build their connection from the shared sqlserverurl, uid, pwd and database values.
' Command1 must already hold a loaded id before update_kehu can save anything.
Imports System.Data.SqlClient
Partial Public Class 编辑客源
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    '更新数据(编辑数据--客源)
    Sub update_kehu()
        ' Saves the edited form back to the house_kehu row whose ID is in Command1, the row the
        ' last click loaded. Nothing is written when Command1 has empty text; that is treated as
        ' no entry being selected.
        Dim 房间数量
        Dim 建筑面积
        Dim 建成年份
        If Me.Command1.Text = "" Then
            MessageBox.Show("请先选择要编辑的条目")
            Exit Sub

        Else

            '将室+厅拼接成A->B形式
            If Me.TextBoxX4.Text = "" And Me.TextBoxX5.Text <> "" Then
                房间数量 = Trim(Me.TextBoxX5.Text)
            ElseIf Me.TextBoxX5.Text = "" And Me.TextBoxX4.Text <> "" Then
                房间数量 = Trim(Me.TextBoxX4.Text)
            Else
                房间数量 = Trim(Me.TextBoxX4.Text) & "→" & Trim(Me.TextBoxX5.Text)
            End If


            ' Same rule as the rooms pair above: "80" and "120" give "80→120", and a single filled
            ' box gives that value alone. If both boxes are blank, the Else branch still runs and
            ' gives "→". The tests look at untrimmed text, so a box holding only spaces counts as
            ' filled but adds "".
            If Me.TextBoxX6.Text = "" And Me.TextBoxX7.Text <> "" Then
                建筑面积 = Trim(Me.TextBoxX7.Text)
            ElseIf Me.TextBoxX7.Text = "" And Me.TextBoxX6.Text <> "" Then
                建筑面积 = Trim(Me.TextBoxX6.Text)
            Else
                建筑面积 = Trim(Me.TextBoxX6.Text) & "→" & Trim(Me.TextBoxX7.Text)
            End If


            If Me.TextBoxX8.Text <> "" And Me.TextBoxX9.Text = "" Then
                ' Unlike the two pairs above, if both build-year boxes are blank then 建成年份 stays
                ' Nothing, and Convert.ToString later turns it into "".
                建成年份 = Trim(Me.TextBoxX8.Text)
            ElseIf Me.TextBoxX8.Text = "" And Me.TextBoxX9.Text <> "" Then
                建成年份 = Trim(Me.TextBoxX9.Text)
            ElseIf Me.TextBoxX8.Text <> "" And Me.TextBoxX9.Text <> "" Then
                建成年份 = Trim(Me.TextBoxX8.Text) & "→" & Trim(Me.TextBoxX9.Text)
            End If


            ' If neither demand checkbox is ticked, all five of these stay Nothing and are saved
            ' as "". A ticked side always gets a "→" price, even when both of its price boxes are
            ' blank.
            Dim 求租价
            Dim 求租说明
            Dim 求购价
            Dim 求购说明
            Dim 需求状态


            '需求状态判断赋值
            If Me.CheckBoxX1.Checked = True And Me.CheckBoxX2.Checked = True Then
                需求状态 = "租购"
                求租价 = Trim(Me.TextBoxX16.Text) & "→" & Trim(Me.TextBoxX18.Text)
                求租说明 = Trim(Me.TextBoxX20.Text)
                求购价 = Trim(Me.TextBoxX17.Text) & "→" & Trim(Me.TextBoxX19.Text)
                求购说明 = Trim(Me.TextBoxX21.Text)
            ElseIf Me.CheckBoxX1.Checked = True And Me.CheckBoxX2.Checked = False Then
                求租价 = Trim(Me.TextBoxX16.Text) & "→" & Trim(Me.TextBoxX18.Text)
                求租说明 = Trim(Me.TextBoxX20.Text)
                求购价 = ""
                求购说明 = ""
                需求状态 = "求租"
            ElseIf Me.CheckBoxX1.Checked = False And Me.CheckBoxX2.Checked = True Then
                需求状态 = "求购"
                求租价 = ""
                求租说明 = ""
                求购价 = Trim(Me.TextBoxX17.Text) & "→" & Trim(Me.TextBoxX19.Text)
                求购说明 = Trim(Me.TextBoxX21.Text)
            End If


            ' Parameters @p1 to @p24 match the SET columns in the order listed. @p25 is the only
            ' row selector.
            Dim str As String
            str = "update house_kehu SET " & "[来源] = @p1,[状态] = @p2" _
            & ",[物业名称] = @p3 ,[物业用途] =@p4" _
            & ",[物业类别] = @p5,[装修程度] = @p6" _
            & ",[具体地址] = @p7" _
            & ",[所在区域] =@p8,[房屋类型] = @p9" _
            & ",[房间数量] = @p10" _
            & ",[建筑面积] = @p11" _
            & ",[建成年份] = @p12" _
            & ",[需求状态] = @p13" _
            & ",[求租价] = @p14" _
            & ",[求租说明] = @p15" _
            & ",[求购价] = @p16" _
            & ",[求购说明] = @p17" _
            & ",[详细信息] = @p18" _
            & ",[客户姓名] = @p19" _
            & ",[联系电话] = @p20" _
            & " ,[联系手机] = @p21" _
            & ",[联系地址] = @p22" _
            & " ,[备注说明] = @p23" _
            & ",[其他需求] = @p24" _
            & " where id=@p25"
            ' Opened only inside the Try below, so a failed open is reported by the catch message
            ' box.
            Dim Conn As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
            Dim myCmd As New SqlCommand(str, Conn)
            ' Each combo box needs a selected value, otherwise SelectedValue is Nothing and
            ' ToString throws. These calls run before the Try, so that error is not shown by the
            ' catch message box.
            myCmd.Parameters.AddWithValue("@p1", ComboBoxEx1.SelectedValue.ToString)
            myCmd.Parameters.AddWithValue("@p2", ComboBoxEx2.SelectedValue.ToString)
            myCmd.Parameters.AddWithValue("@p3", Me.TextBoxX11.Text)
            myCmd.Parameters.AddWithValue("@p4", ComboBoxEx3.SelectedValue.ToString)
            myCmd.Parameters.AddWithValue("@p5", ComboBoxEx4.SelectedValue.ToString)
            myCmd.Parameters.AddWithValue("@p6", ComboBoxEx5.SelectedValue.ToString)
            myCmd.Parameters.AddWithValue("@p7", Me.TextBoxX3.Text)
            myCmd.Parameters.AddWithValue("@p8", ComboBoxEx6.SelectedValue.ToString)
            myCmd.Parameters.AddWithValue("@p9", ComboBoxEx7.SelectedValue.ToString)
            myCmd.Parameters.AddWithValue("@p10", Convert.ToString(房间数量))
            myCmd.Parameters.AddWithValue("@p11", Convert.ToString(建筑面积))
            myCmd.Parameters.AddWithValue("@p12", Convert.ToString(建成年份))
            myCmd.Parameters.AddWithValue("@p13", Convert.ToString(需求状态))
            myCmd.Parameters.AddWithValue("@p14", Convert.ToString(求租价))
            myCmd.Parameters.AddWithValue("@p15", Convert.ToString(求租说明))
            myCmd.Parameters.AddWithValue("@p16", Convert.ToString(求购价))
            myCmd.Parameters.AddWithValue("@p17", Convert.ToString(求购说明))
            ' The free-text fields are saved untrimmed, unlike the composed values above.
            myCmd.Parameters.AddWithValue("@p18", Me.TextBoxX29.Text)
            myCmd.Parameters.AddWithValue("@p19", Me.TextBoxX28.Text)
            myCmd.Parameters.AddWithValue("@p20", Me.TextBoxX27.Text)
            myCmd.Parameters.AddWithValue("@p21", Me.TextBoxX24.Text)
            myCmd.Parameters.AddWithValue("@p22", Me.TextBoxX26.Text)
            myCmd.Parameters.AddWithValue("@p23", Me.TextBoxX25.Text)
            myCmd.Parameters.AddWithValue("@p24", Me.TextBoxX10.Text)
            ' The id of the client loaded by the last row click, even after the grid's current row
            ' has moved on or the grid was searched again.
            myCmd.Parameters.AddWithValue("@p25", Me.Command1.Text)
            ' The affected-row count is ignored, so an id that matches no row still shows the
            ' success message.
            Try
                myCmd.Connection.Open()
                myCmd.ExecuteNonQuery()
                MessageBox.Show("成功编辑客源信息", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Finally
                ' Closes the connection only if Open succeeded. A failed open leaves nothing to
                ' close.
                If Conn.State = ConnectionState.Open Then
                    Conn.Close()
                End If
            End Try
        End If
    End Sub

    '快速搜索客源信息
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' Blank keyword lists every record. Otherwise only matching records are listed, newest id
        ' first.
        Dim con As New SqlClient.SqlConnection
        Dim da As SqlDataAdapter
        Dim dt As DataTable
        If Me.TextBoxX1.Text = "" Then
            con.ConnectionString = "server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & ""
            con.Open()

            ' There is no ORDER BY here, so the row order is left to the server.
            da = New SqlDataAdapter("SELECT [ID],[客户编号] ,[来源],[状态],[物业名称],[物业用途] ,[物业类别],[装修程度],[所在区域],[需求状态]  FROM [HOUSE_KEHU]", con)
            dt = New DataTable()
            da.Fill(dt)
            Me.DataGridViewX1.DataSource = dt
            ' Hiding the ID column leaves it at index 0, where the row click reads the key of the
            ' client to load.
            Me.DataGridViewX1.Columns(0).Visible = False

            con.Close()
        Else

            con.ConnectionString = "server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & ""
            con.Open()


            ' The match runs on one string made by joining 26 columns, so a keyword can span a
            ' column boundary. For example, "AB" matches a row whose 状态 ends in "A" and whose 物业名称
            ' starts with "B". Under SQL Server's default null concatenation, one NULL column
            ' makes the whole string NULL, and that row never matches. Any % or _ typed by the
            ' user acts as a LIKE wildcard.
            da = New SqlDataAdapter("SELECT [ID],[客户编号] ,[来源],[状态],[物业名称],[物业用途] ,[物业类别],[装修程度],[所在区域],[需求状态]  FROM [HOUSE_KEHU] where [客户编号]+[来源]+[状态]+[物业名称]+[物业用途]+[物业类别]+[装修程度]+[具体地址]+[所在区域]+[房屋类型]+[房间数量]+[建筑面积]+[建成年份]+[需求状态]+[求租价]+[求租说明]+[求购价]+[求购说明]+[详细信息]+[客户姓名]+[联系电话]+[联系手机]+[联系地址]+[备注说明]+[其他需求]+[添加人员] like '%' + @key + '%'  order by [id] desc ", con)
            ' The keyword is sent as a parameter, so its text is never spliced into the SQL.
            da.SelectCommand.Parameters.AddWithValue("@key", Me.TextBoxX1.Text)
            dt = New DataTable()
            da.Fill(dt)
            ' Setting a new DataSource regenerates the columns, so the ID column has to be hidden
            ' again on the next line.
            Me.DataGridViewX1.DataSource = dt
            Me.DataGridViewX1.Columns(0).Visible = False
            con.Close()
        End If
    End Sub
End Class
