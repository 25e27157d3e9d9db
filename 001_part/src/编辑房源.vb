' Lets the user edit and delete house listings kept in a SQL Server house table. On load, seven
' combo boxes are filled from lookup tables, and each gets a "请选择" row at the top. Clicking a grid
' row looks up that row's listing by id and copies each column into the form's text boxes, combo
' boxes and listing-type check boxes. It also stores the id in Command9, and 删除房源 deletes by that
' id. So a row must be clicked before a delete can succeed. Every query opens its own connection,
' built from sqlserverurl, uid, pwd and database.
Imports System.Data.SqlClient

Partial Public Class 编辑房源
    Inherits DevComponents.DotNetBar.Office2007RibbonForm


    ''' <summary>
    ''' Reads the id from the first cell of the current row, not from e.RowIndex, and exits if no
    ''' row is current. If the id matches no listing, every field keeps whatever the last load put
    ''' in it, and so does Command9.
    ''' </summary>
    Private Sub DataGridViewX1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX1.CellClick
        Dim id As Object
        If DataGridViewX1.CurrentRow Is Nothing Then Exit Sub
        id = DataGridViewX1.CurrentRow.Cells(0).Value
        ' A new connection is created for each click and closed at the end, so no connection is
        ' held between clicks.
        Dim cnn As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")

        cnn.Open()
        Dim cmd As New SqlCommand("SELECT *  FROM house where [id] = @id", cnn)
        ' If the cell is empty, its Value is Nothing and If() passes DBNull instead. Under normal
        ' SQL null comparison, [id] = NULL matches nothing, so the form is left unchanged.
        cmd.Parameters.AddWithValue("@id", If(id, DBNull.Value))

        Dim reader As SqlDataReader
        reader = cmd.ExecuteReader()
        ' Only the first matching row is read. Since id identifies a listing, at most one row is
        ' expected.
        If reader.Read() Then
            ' Command9 carries the loaded listing's id. 删除房源() deletes by this value and treats an
            ' empty text as nothing selected.
            Command9.Text = reader("id")
            ' Each nullable column is tested against DBNull before it is assigned, because
            ' converting DBNull to the String that Text expects throws an invalid cast. A null
            ' column therefore shows as an empty box rather than aborting the whole load.
            If reader("房源编号") Is DBNull.Value Then
                TextBoxX9.Text = ""
            Else
                TextBoxX9.Text = reader("房源编号")

            End If

            If reader("物业名称") Is DBNull.Value Then
                TextBoxX21.Text = ""
            Else
                TextBoxX21.Text = reader("物业名称")

            End If

            If reader("房屋状态") Is DBNull.Value Then
                ComboBoxEx2.SelectedValue = ""
            Else
                ' SelectedValue is matched against the title column bound as ValueMember in
                ' 编辑房源_Load. The stored text must equal one of the lookup titles, for example a
                ' status title from HOUSE_zt, for an item to be selected.
                ComboBoxEx2.SelectedValue = reader("房屋状态")

            End If

            If reader("房屋来源") Is DBNull.Value Then
                ComboBoxEx1.SelectedValue = ""
            Else
                ComboBoxEx1.SelectedValue = reader("房屋来源")

            End If

            If reader("所在城区") Is DBNull.Value Then
                ComboBoxEx3.SelectedValue = ""
            Else
                ComboBoxEx3.SelectedValue = reader("所在城区")

            End If

            If reader("房屋类型") Is DBNull.Value Then
                ComboBoxEx5.SelectedValue = ""
            Else
                ComboBoxEx5.SelectedValue = reader("房屋类型")

            End If


            If reader("装修标准") Is DBNull.Value Then
                ComboBoxEx6.SelectedValue = ""
            Else
                ComboBoxEx6.SelectedValue = reader("装修标准")

            End If


            If reader("户型") Is DBNull.Value Then
                ComboBoxEx4.SelectedValue = ""
            Else
                ComboBoxEx4.SelectedValue = reader("户型")

            End If


            If reader("产权") Is DBNull.Value Then
                ComboBoxEx7.SelectedValue = ""
            Else
                ComboBoxEx7.SelectedValue = reader("产权")

            End If


            If reader("建房年代") Is DBNull.Value Then
                TextBoxX10.Text = ""
            Else
                TextBoxX10.Text = reader("建房年代")

            End If

            If reader("房屋面积") Is DBNull.Value Then
                TextBoxX13.Text = ""
            Else
                TextBoxX13.Text = reader("房屋面积")

            End If


            ' f1, f2 and f3 receive the 房, 厅 and 卫 counts. Like the other text boxes, they take
            ' the column's value converted to text.
            If reader("房") Is DBNull.Value Then
                f1.Text = ""
            Else
                f1.Text = reader("房")

            End If
            If reader("所在楼层") Is DBNull.Value Then
                TextBoxX16.Text = ""
            Else
                TextBoxX16.Text = reader("所在楼层")

            End If

            If reader("房屋价格") Is DBNull.Value Then
                TextBoxX22.Text = ""
            Else
                TextBoxX22.Text = reader("房屋价格")

            End If
            If reader("楼层总数") Is DBNull.Value Then
                TextBoxX23.Text = ""
            Else
                TextBoxX23.Text = reader("楼层总数")

            End If

            If reader("卫") Is DBNull.Value Then
                f3.Text = ""
            Else
                f3.Text = reader("卫")

            End If

            If reader("厅") Is DBNull.Value Then
                f2.Text = ""
            Else
                f2.Text = reader("厅")

            End If

            If reader("具体地址") Is DBNull.Value Then
                TextBoxX11.Text = ""
            Else
                TextBoxX11.Text = reader("具体地址")

            End If

            If reader("配备设施") Is DBNull.Value Then
                TextBoxX12.Text = ""
            Else
                TextBoxX12.Text = reader("配备设施")

            End If

            If reader("房源详情") Is DBNull.Value Then
                TextBoxX2.Text = ""
            Else
                TextBoxX2.Text = reader("房源详情")

            End If


            If reader("业主姓名") Is DBNull.Value Then
                TextBoxX25.Text = ""
            Else
                TextBoxX25.Text = reader("业主姓名")

            End If

            If reader("业主电话") Is DBNull.Value Then
                TextBoxX26.Text = ""
            Else
                TextBoxX26.Text = reader("业主电话")

            End If

            If reader("业主手机") Is DBNull.Value Then
                TextBoxX27.Text = ""
            Else
                TextBoxX27.Text = reader("业主手机")

            End If

            If reader("业主说明") Is DBNull.Value Then
                TextBoxX28.Text = ""
            Else
                TextBoxX28.Text = reader("业主说明")

            End If

            ' The listing type picks one of three branches: 出租 (rent only), 出售 (sale only) and 租售
            ' (both). A value matching none of them leaves the check boxes and all six price boxes
            ' exactly as the previous click left them.
            If reader("房源类型") = "出租" Then
                ' The three check boxes are set so that exactly one is ticked. CheckBoxX6 is rent,
                ' CheckBoxX5 is sale and CheckBoxX4 is both.
                CheckBoxX6.Checked = True
                CheckBoxX4.Checked = False
                CheckBoxX5.Checked = False
                ' Rent prices map to TextBoxX8 for the unit price, TextBoxX7 for the total and
                ' TextBoxX4 for the floor price.
                If reader("租单价") Is DBNull.Value Then
                    TextBoxX8.Text = ""
                Else
                    TextBoxX8.Text = reader("租单价")

                End If

                If reader("租总价") Is DBNull.Value Then
                    TextBoxX7.Text = ""
                Else
                    TextBoxX7.Text = reader("租总价")

                End If

                If reader("租底价") Is DBNull.Value Then
                    TextBoxX4.Text = ""
                Else
                    TextBoxX4.Text = reader("租底价")

                End If

                ' For a rent-only listing, the sale boxes (X3 floor, X5 total, X6 unit) are locked
                ' and blanked. This ensures a previous sale listing's prices do not linger beside
                ' this one.
                TextBoxX3.ReadOnly = True
                TextBoxX5.ReadOnly = True
                TextBoxX6.ReadOnly = True
                TextBoxX3.Text = ""
                TextBoxX5.Text = ""
                TextBoxX6.Text = ""
            Else
                If reader("房源类型") = "出售" Then
                    CheckBoxX5.Checked = True
                    CheckBoxX6.Checked = False
                    CheckBoxX4.Checked = False
                    ' Sale-only listings blank the rent boxes (X8 unit, X7 total, X4 floor) and
                    ' leave them editable; the sale boxes are unlocked after a rent-only row.
                    TextBoxX8.ReadOnly = False
                    TextBoxX7.ReadOnly = False
                    TextBoxX4.ReadOnly = False
                    TextBoxX3.ReadOnly = False
                    TextBoxX5.ReadOnly = False
                    TextBoxX6.ReadOnly = False
                    TextBoxX8.Text = ""
                    TextBoxX7.Text = ""
                    TextBoxX4.Text = ""

                    ' Sale prices map to TextBoxX6 for the unit price, TextBoxX5 for the total and
                    ' TextBoxX3 for the floor price. This is the same mapping used in the 租售
                    ' branch below.
                    If reader("售单价") Is DBNull.Value Then
                        TextBoxX6.Text = ""
                    Else
                        TextBoxX6.Text = reader("售单价")

                    End If

                    If reader("售总价") Is DBNull.Value Then
                        TextBoxX5.Text = ""
                    Else
                        TextBoxX5.Text = reader("售总价")

                    End If

                    If reader("售底价") Is DBNull.Value Then
                        TextBoxX3.Text = ""
                    Else
                        TextBoxX3.Text = reader("售底价")

                    End If

                Else
                    ' In the combined branch, both price sets are filled from the row. Nothing is
                    ' blanked, since both apply.
                    If reader("房源类型") = "租售" Then
                        CheckBoxX4.Checked = True
                        CheckBoxX5.Checked = False
                        CheckBoxX6.Checked = False
                        If reader("售单价") Is DBNull.Value Then
                            TextBoxX6.Text = ""
                        Else
                            TextBoxX6.Text = reader("售单价")

                        End If

                        If reader("售总价") Is DBNull.Value Then
                            TextBoxX5.Text = ""
                        Else
                            TextBoxX5.Text = reader("售总价")

                        End If

                        If reader("售底价") Is DBNull.Value Then
                            TextBoxX3.Text = ""
                        Else
                            TextBoxX3.Text = reader("售底价")

                        End If

                        If reader("租单价") Is DBNull.Value Then
                            TextBoxX8.Text = ""
                        Else
                            TextBoxX8.Text = reader("租单价")

                        End If

                        If reader("租总价") Is DBNull.Value Then
                            TextBoxX7.Text = ""
                        Else
                            TextBoxX7.Text = reader("租总价")

                        End If

                        If reader("租底价") Is DBNull.Value Then
                            TextBoxX4.Text = ""
                        Else
                            TextBoxX4.Text = reader("租底价")

                        End If

                        ' Both the rent and the sale boxes are unlocked here, whatever an earlier
                        ' rent-only load set on them.
                        TextBoxX8.ReadOnly = False
                        TextBoxX7.ReadOnly = False
                        TextBoxX4.ReadOnly = False


                        TextBoxX3.ReadOnly = False
                        TextBoxX5.ReadOnly = False
                        TextBoxX6.ReadOnly = False
                    End If
                End If
            End If

        End If
        ' Closing the connection here ends the reader as well. Because the close runs only after
        ' the read completes, an exception while reading leaves the connection open.
        cnn.Close()

    End Sub

    ''' <summary>
    ''' Binds seven lookup combo boxes. Source goes to ComboBoxEx1, status to 2, district to 3,
    ''' layout to 4, house type to 5, decoration to 6 and property right to 7. Each list comes from
    ''' its own table and a separate connection.
    ''' </summary>
    Private Sub 编辑房源_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim cnn As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")

        Dim sql As String = "select * from HOUSE_FROM"
        Dim ds As DataSet = New DataSet
        Dim da As SqlDataAdapter = New SqlDataAdapter(sql, cnn)
        ' Fill opens and closes the connection itself when the connection is closed, which is why
        ' cnn is never opened explicitly here.
        da.Fill(ds, "dw")
        ' The new row gets only its title column set. Its other columns keep their defaults, so
        ' the placeholder carries no lookup id.
        Dim myRow As DataRow = ds.Tables(0).NewRow()
        myRow("FORMTITEL") = "请选择"

        ' Inserting at index 0 makes "请选择" the first item, and it is shown until the user or
        ' CellClick picks another. Because DisplayMember and ValueMember are the same column, the
        ' placeholder's value is the text "请选择" itself.
        ds.Tables(0).Rows.InsertAt(myRow, 0)
        Me.ComboBoxEx1.DataSource = ds.Tables(0)
        Me.ComboBoxEx1.DisplayMember = "FORMTITEL"
        ' Display and value use the same title column. The combo's value is therefore the title
        ' text that the house table stores, which is what CellClick assigns back through
        ' SelectedValue.
        Me.ComboBoxEx1.ValueMember = "FORMTITEL"


        ' Clearing these variables drops only the local references. The DataTable stays alive
        ' through the combo box's DataSource, so the binding keeps working.
        ds = Nothing
        da = Nothing
        Dim cnn1 As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")

        Dim sql2 As String = "select * from HOUSE_zt"
        Dim ds2 As DataSet = New DataSet
        Dim da2 As SqlDataAdapter = New SqlDataAdapter(sql2, cnn1)
        da2.Fill(ds2, "dw")
        Dim myRow2 As DataRow = ds2.Tables(0).NewRow()
        myRow2("zt_title") = "请选择"

        ds2.Tables(0).Rows.InsertAt(myRow2, 0)
        Me.ComboBoxEx2.DataSource = ds2.Tables(0)
        Me.ComboBoxEx2.DisplayMember = "zt_title"
        Me.ComboBoxEx2.ValueMember = "zt_title"


        ds2 = Nothing
        da2 = Nothing

        Dim cnn2 As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")

        Dim sql3 As String = "select * from house_qy"
        Dim ds3 As DataSet = New DataSet
        Dim da3 As SqlDataAdapter = New SqlDataAdapter(sql3, cnn2)
        da3.Fill(ds3, "dw")
        Dim myRow3 As DataRow = ds3.Tables(0).NewRow()
        myRow3("qy_title") = "请选择"

        ds3.Tables(0).Rows.InsertAt(myRow3, 0)
        Me.ComboBoxEx3.DataSource = ds3.Tables(0)
        Me.ComboBoxEx3.DisplayMember = "qy_title"
        Me.ComboBoxEx3.ValueMember = "qy_title"


        ds3 = Nothing
        da3 = Nothing

        Dim cnn3 As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")

        Dim sql4 As String = "select * from house_lx"
        Dim ds4 As DataSet = New DataSet
        Dim da4 As SqlDataAdapter = New SqlDataAdapter(sql4, cnn3)
        da4.Fill(ds4, "dw")
        Dim myRow4 As DataRow = ds4.Tables(0).NewRow()
        myRow4("house_lxt") = "请选择"

        ds4.Tables(0).Rows.InsertAt(myRow4, 0)
        Me.ComboBoxEx5.DataSource = ds4.Tables(0)
        Me.ComboBoxEx5.DisplayMember = "house_lxt"
        Me.ComboBoxEx5.ValueMember = "house_lxt"


        ds4 = Nothing
        da4 = Nothing


        Dim cnn4 As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")

        Dim sql5 As String = "select * from house_zx"
        Dim ds5 As DataSet = New DataSet
        Dim da5 As SqlDataAdapter = New SqlDataAdapter(sql5, cnn4)
        da5.Fill(ds5, "dw")
        Dim myRow5 As DataRow = ds5.Tables(0).NewRow()
        myRow5("zx_title") = "请选择"

        ds5.Tables(0).Rows.InsertAt(myRow5, 0)
        Me.ComboBoxEx6.DataSource = ds5.Tables(0)
        Me.ComboBoxEx6.DisplayMember = "zx_title"
        Me.ComboBoxEx6.ValueMember = "zx_title"

        ds5 = Nothing
        da5 = Nothing

        Dim cnn5 As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")

        Dim sql6 As String = "select * from house_hx"
        Dim ds6 As DataSet = New DataSet
        Dim da6 As SqlDataAdapter = New SqlDataAdapter(sql6, cnn5)
        da6.Fill(ds6, "dw")
        Dim myRow6 As DataRow = ds6.Tables(0).NewRow()
        myRow6("hx_title") = "请选择"

        ds6.Tables(0).Rows.InsertAt(myRow6, 0)
        Me.ComboBoxEx4.DataSource = ds6.Tables(0)
        Me.ComboBoxEx4.DisplayMember = "hx_title"
        Me.ComboBoxEx4.ValueMember = "hx_title"

        ds6 = Nothing
        da6 = Nothing

        Dim cnn6 As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")

        Dim sql7 As String = "select * from house_cq"
        Dim ds7 As DataSet = New DataSet
        Dim da7 As SqlDataAdapter = New SqlDataAdapter(sql7, cnn6)
        da7.Fill(ds7, "dw")
        Dim myRow7 As DataRow = ds7.Tables(0).NewRow()
        myRow7("cq_title") = "请选择"

        ds7.Tables(0).Rows.InsertAt(myRow7, 0)
        Me.ComboBoxEx7.DataSource = ds7.Tables(0)
        Me.ComboBoxEx7.DisplayMember = "cq_title"
        Me.ComboBoxEx7.ValueMember = "cq_title"

        ds7 = Nothing
        da7 = Nothing
    End Sub

    ''' <summary>
    ''' Deletes the listing whose id was last loaded into Command9 by DataGridViewX1_CellClick. If
    ''' Command9 is empty, it shows a prompt and does nothing.
    ''' </summary>
    Sub 删除房源()
        If Command9.Text = "" Then
            MessageBox.Show("请选择要删除的条目")
        Else
            Dim iResult As DialogResult
            ' MsgBox returns a MsgBoxResult. Its Yes member has the same underlying value, 6, as
            ' DialogResult.Yes, so the comparison below holds when the user clicks Yes.
            iResult = MsgBox("请确认是否删除该房源信息", MsgBoxStyle.YesNo, "警告")
            If iResult = DialogResult.Yes Then

                Dim sql As String = "DELETE FROM house WHERE  id=@id"
                Dim cnn As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")

                Dim cmd As New SqlCommand(sql, cnn)
                ' The id is sent as the text from Command9, so the parameter is typed as a string.
                ' The server must convert it to match the id column.
                cmd.Parameters.AddWithValue("@id", Command9.Text)
                ' A failure in opening the connection or running the delete is caught and its
                ' message shown. The Finally block still runs, so the form is reset and refreshed
                ' whether or not the row was removed.
                Try
                    cmd.Connection.Open()
                    cmd.ExecuteNonQuery()
                    MessageBox.Show("成功删除房源", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Finally
                    If cnn.State = ConnectionState.Open Then
                        cnn.Close()
                    End If

                    ' Only TextBoxX8 and TextBoxX9 are cleared. The other fields keep the deleted
                    ' listing's values until another row is clicked.
                    TextBoxX8.Text = ""
                    TextBoxX9.Text = ""

                    ' Emptying Command9 means a repeated delete is stopped by the guard above
                    ' until a new row is clicked. 搜索房源 is then called to refresh the list after
                    ' the attempt.
                    Command9.Text = ""

                    搜索房源()
                End Try
            End If

        End If
    End Sub
End Class
