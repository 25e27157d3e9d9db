' Records a completed house deal. The form loads client numbers into a drop-down and fills the
' client contact boxes on lookup. As the user types, it keeps the commission total and the staff
' royalty up to date. The two commission boxes, TextBoxX11 and TextBoxX12, feed the total in
' TextBoxX14. Each change to that total recomputes the royalty in TextBoxX16 from the rate in
' TextBoxX15. Saving first inserts a house_cj row, then updates the matching house row only if the
' insert did not throw, and finally closes the form and reloads the grid on 楼盘成交.
Imports System
Imports System.Data
Imports System.Data.Sql
Imports System.Data.SqlClient

Public Class 成交对话框
    ''' <summary>
    ''' The four connection settings are read from My.Settings when the form is created, and every
    ''' handler builds its own SqlConnection string from them.
    ''' </summary>
    Dim sqlserverurl = My.Settings.server
    Dim uid = My.Settings.id
    Dim pwd = My.Settings.pwd
    Dim database = My.Settings.datebase
    Private Sub TextBoxX5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Typed characters are discarded so the commission total changes only through the code that
    ''' sums the two commission boxes.
    ''' </summary>
    Private Sub TextBoxX14_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxX14.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Looks up the client whose 客户编号 equals the combo box text, which may be typed rather than
    ''' picked. It fills the four contact boxes from the first matching row. With no match it shows
    ''' a message and blanks those boxes, so stale contact data never stays on screen.
    ''' </summary>
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Dim conn As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        conn.Open()
        Dim sqlcom As SqlCommand
        Dim DataReader As SqlDataReader
        sqlcom = New SqlCommand("select * from [house_kehu] where [客户编号] = @kehuid ", conn)
        sqlcom.Parameters.AddWithValue("@kehuid", ComboBoxEx2.Text)
        DataReader = sqlcom.ExecuteReader
        If DataReader.Read = True Then
            TextBoxX6.Text = DataReader("客户姓名")
            TextBoxX7.Text = DataReader("联系手机")
            TextBoxX8.Text = DataReader("联系电话")
            TextBoxX9.Text = DataReader("联系地址")
            Exit Sub
        Else
            MessageBox.Show("检索不到该数据")
            TextBoxX6.Text = ""
            TextBoxX7.Text = ""
            TextBoxX8.Text = ""
            TextBoxX9.Text = ""
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Fill opens and closes the connection itself, so no explicit Open is needed. Both
    ''' DisplayMember and ValueMember are 客户编号, so the combo text is exactly the key used by the
    ''' lookup and by the saved row.
    ''' </summary>
    Private Sub 成交对话框_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim conn As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        Dim sql As String = "select * from HOUSE_kehu"
        Dim ds As DataSet = New DataSet '创建dataset     
        Dim DataAdapter As New SqlDataAdapter(sql, conn)
        DataAdapter.Fill(ds, "dw") '从SQL语句中生产数据集
        Me.ComboBoxEx2.DataSource = ds.Tables(0)
        Me.ComboBoxEx2.DisplayMember = "客户编号"
        Me.ComboBoxEx2.ValueMember = "客户编号"
        ds = Nothing
        DataAdapter = Nothing
    End Sub

    Private Sub TextBoxX11_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxX11.KeyPress
        ' Digits, backspace and "." pass through. Any other key is swallowed and the
        ' commission total is recomputed from both commission boxes.
        If (e.KeyChar >= "0" And e.KeyChar <= "9" Or e.KeyChar = ControlChars.Back Or e.KeyChar = "."c) Then
            e.Handled = False
        Else
            e.Handled = True
            If TextBoxX12.Text = "" Then
                TextBoxX14.Text = TextBoxX11.Text
            Else
                TextBoxX14.Text = Val(TextBoxX12.Text) + Val(TextBoxX11.Text)
            End If
        End If

    End Sub

    ''' <summary>
    ''' With the owner commission empty, the client commission text is copied verbatim; otherwise
    ''' both are summed through Val, e.g. 3000 and 2000 give "5000". Val reads only the leading
    ''' number, so "1.2.3" counts as 1.2.
    ''' </summary>
    Private Sub TextBoxX11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxX11.TextChanged
        If TextBoxX12.Text = "" Then
            TextBoxX14.Text = TextBoxX11.Text
        Else
            TextBoxX14.Text = Val(TextBoxX12.Text) + Val(TextBoxX11.Text)
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the TextBoxX11 handler with the two boxes swapped. Allowed keys pass through, and
    ''' any other key is swallowed and triggers a recompute of the total.
    ''' </summary>
    Private Sub TextBoxX12_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxX12.KeyPress
        If (e.KeyChar >= "0" And e.KeyChar <= "9" Or e.KeyChar = ControlChars.Back Or e.KeyChar = "."c) Then
            e.Handled = False
        Else
            e.Handled = True
            If TextBoxX11.Text = "" Then
                TextBoxX14.Text = TextBoxX12.Text
            Else
                TextBoxX14.Text = Val(TextBoxX12.Text) + Val(TextBoxX11.Text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same sum as TextBoxX11_TextChanged, but the empty check is on the client commission box.
    ''' With only one box filled, the total equals that box's text.
    ''' </summary>
    Private Sub TextBoxX12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxX12.TextChanged
        If TextBoxX11.Text = "" Then
            TextBoxX14.Text = TextBoxX12.Text
        Else
            TextBoxX14.Text = Val(TextBoxX12.Text) + Val(TextBoxX11.Text)
        End If
    End Sub

    ''' <summary>
    ''' Non-numeric keys are swallowed and recompute the royalty. Nothing is computed until a total
    ''' exists, and an empty rate shows a prompt instead.
    ''' </summary>
    Private Sub TextBoxX15_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxX15.KeyPress
        If (e.KeyChar >= "0" And e.KeyChar <= "9" Or e.KeyChar = ControlChars.Back Or e.KeyChar = "."c) Then
            e.Handled = False
        Else
            e.Handled = True
            If TextBoxX14.Text = "" Then
                Exit Sub
            End If
            If TextBoxX15.Text = "" Then
                MessageBox.Show("请输入提成比例")
                Exit Sub
            End If
            TextBoxX16.Text = Val(TextBoxX14.Text) * Val(TextBoxX15.Text) / 100
        End If
    End Sub

    ''' <summary>
    ''' Royalty is total times rate over 100, e.g. total 5000 and rate 2 give 100. Backspacing the
    ''' last rate digit empties the box and shows the prompt again.
    ''' </summary>
    Private Sub TextBoxX15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxX15.TextChanged
        If TextBoxX14.Text = "" Then
            Exit Sub
        End If
        If TextBoxX15.Text = "" Then
            MessageBox.Show("请输入提成比例")
            Exit Sub
        End If
        TextBoxX16.Text = Val(TextBoxX14.Text) * Val(TextBoxX15.Text) / 100
    End Sub

    ''' <summary>
    ''' Typed characters are discarded; the royalty is only written by the rate and total handlers.
    ''' </summary>
    Private Sub TextBoxX16_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxX16.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Every change to the total, including ones made by the commission handlers, recomputes the
    ''' royalty. A total cleared to empty shows a prompt asking for a commission.
    ''' </summary>
    Private Sub TextBoxX14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxX14.TextChanged
        If TextBoxX14.Text = "" Then
            MessageBox.Show("请输入业主佣金或客户佣金2")
            Exit Sub
        End If
        If TextBoxX15.Text = "" Then
            MessageBox.Show("请输入提成比例")
            Exit Sub
        End If
        TextBoxX16.Text = Val(TextBoxX14.Text) * Val(TextBoxX15.Text) / 100
    End Sub

    ''' <summary>
    ''' The price box accepts only digits, backspace and "." and, unlike the commission boxes,
    ''' triggers no calculation.
    ''' </summary>
    Private Sub TextBoxX13_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxX13.KeyPress
        If (e.KeyChar >= "0" And e.KeyChar <= "9" Or e.KeyChar = ControlChars.Back Or e.KeyChar = "."c) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Any key opens the drop-down so the client list is visible while typing.
    ''' </summary>
    Private Sub ComboBoxEx2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxEx2.KeyPress
        Me.ComboBoxEx2.DroppedDown = True
    End Sub

    ''' <summary>
    ''' The deal type follows CheckBoxX1 alone: checked means 出租, otherwise 出售.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Dim business
        If CheckBoxX1.Checked Then
            business = "出租"
        Else
            business = "出售"
        End If
        Dim houseID = TextBoxX1.Text
        Dim propertyName = TextBoxX2.Text
        Dim iOwnerName = TextBoxX3.Text
        Dim kehuID = ComboBoxEx2.Text
        Dim kehuName = TextBoxX6.Text
        Dim mobile = TextBoxX7.Text
        Dim phone = TextBoxX8.Text
        Dim address = TextBoxX9.Text
        Dim contractNo = TextBoxX10.Text
        ' The price is stored as text with its unit label appended, e.g. "3000" with a rent label
        ' becomes "3000元/月".
        Dim price = TextBoxX13.Text + LabelX21.Text
        ' A payment mode must be chosen before saving; with no selection nothing is saved.
        If ComboBoxEx1.SelectedItem Is Nothing Then MessageBox.Show("请选择付款方式", "警告") : Exit Sub
        Dim paymentmode = ComboBoxEx1.SelectedItem.ToString
        Dim kehuCommission = TextBoxX11.Text
        Dim ownerCommission = TextBoxX12.Text
        Dim commissionTotal = TextBoxX14.Text
        ' The rate is stored with a percent sign, e.g. "2" becomes "2%".
        Dim royaltyproportion = TextBoxX15.Text & "%"
        Dim royalty = TextBoxX16.Text
        Dim DueDate = DateTimeInput1.Value
        Dim remark = TextBoxX17.Text
        ' staffName is read from 登陆用户记录; the & "" on the parameter below turns Nothing into an
        ' empty string.
        Dim staffName = 登陆用户记录.真实姓名
        Dim settime = DateTimeInput2.Value

        Dim strSql As String
        '----------------------增加的SQL语句
        strSql = "insert house_cj(成交类型,房源编号, 物业名称, 业主名称, " & " 客户编号, 客户姓名 , 联系手机 , 联系电话, 联系地址, 合同编号, 交易价格," & " 付款方式 , 客户佣金 , 业主佣金 , 佣金总额  ," & " 提成比例 , 提成总额 , 到期日期, 备注 , 成交员工,成交时间)" & "values(@business,@iID,@iAddr,@iOwnerName,@iPhone2,@kehuXing,@iPhone,@idate,@iaddress,@purchase,@paymenet,@paymentmode,@kehuCommission,@ownerCommission,@Caommissiontotal,@royaltyproportion,@royalty,@DueDate,@remark,@userid,@settime)" '插入语句的变量
        ' The column list and the VALUES list are matched by position, so any reordering must
        ' change both together. The parameter names do not describe the values they carry, e.g.
        ' @iPhone2 holds the client number.
        Dim conn As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        Dim cmd As New SqlCommand(strSql, conn)
        cmd.Parameters.AddWithValue("@business", business)
        cmd.Parameters.AddWithValue("@iID", houseID)
        cmd.Parameters.AddWithValue("@iAddr", propertyName)
        cmd.Parameters.AddWithValue("@iOwnerName", iOwnerName)
        cmd.Parameters.AddWithValue("@iPhone2", kehuID)
        cmd.Parameters.AddWithValue("@kehuXing", kehuName)
        cmd.Parameters.AddWithValue("@iPhone", mobile)
        cmd.Parameters.AddWithValue("@idate", phone)
        cmd.Parameters.AddWithValue("@iaddress", address)
        cmd.Parameters.AddWithValue("@purchase", contractNo)
        cmd.Parameters.AddWithValue("@paymenet", price)
        cmd.Parameters.AddWithValue("@paymentmode", paymentmode)
        cmd.Parameters.AddWithValue("@kehuCommission", kehuCommission)
        cmd.Parameters.AddWithValue("@ownerCommission", ownerCommission)
        cmd.Parameters.AddWithValue("@Caommissiontotal", commissionTotal)
        cmd.Parameters.AddWithValue("@royaltyproportion", royaltyproportion)
        cmd.Parameters.AddWithValue("@royalty", royalty)
        ' The dates are sent as strings formatted by the current culture through CStr, not as date
        ' values.
        cmd.Parameters.AddWithValue("@DueDate", CStr(DueDate))
        cmd.Parameters.AddWithValue("@remark", remark)
        cmd.Parameters.AddWithValue("@userid", staffName & "")
        cmd.Parameters.AddWithValue("@settime", CStr(settime))
        ' If opening or inserting throws, the message is shown and the Sub exits. Finally still
        ' closes the connection, but the house update and the grid refresh below are skipped.
        Try
            cmd.Connection.Open() '创建并打开SQL连接
            cmd.ExecuteNonQuery() '执行SQL
        Catch ex As Exception
            MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        Finally
            If conn.State = ConnectionState.Open Then
                conn.Close()
            End If
        End Try
            '----------------------更新的SQL语句
            Dim strSql2 As String
            ' The house is marked sold only after the insert succeeded. The row is matched on
            ' 房源编号 from TextBoxX1.
            strSql2 = "update house set 成交时间=@settime,成交对应合同号=@purchase,房屋状态='已成交',客户名称=@kehuName,客户编号=@kehuID where 房源编号=@houseID"
            '----------------------创建SQL连接对象
            Dim MyConnection2 As SqlConnection
            Dim MyCommand2 As SqlCommand
            ' The update uses its own connection and command. It writes the same contract number
            ' and deal time as the inserted row, so the two tables can be matched.
            MyConnection2 = New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
            MyCommand2 = New SqlCommand(strSql2, MyConnection2)
            MyCommand2.Parameters.AddWithValue("@settime", CStr(settime))
            MyCommand2.Parameters.AddWithValue("@purchase", contractNo)
            MyCommand2.Parameters.AddWithValue("@kehuName", TextBoxX6.Text)
            MyCommand2.Parameters.AddWithValue("@kehuID", kehuID)
            MyCommand2.Parameters.AddWithValue("@houseID", TextBoxX1.Text)
            '----------------------使用Try-Catch-Finally语句处理错误
            Try
                ' The success message appears only after the update succeeds. The insert alone
                ' does not report success.
                MyCommand2.Connection.Open()
                MyCommand2.ExecuteNonQuery()
                MessageBox.Show("成功添加成交记录", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Finally
                If MyConnection2.State = ConnectionState.Open Then
                    MyConnection2.Close()
                End If
                ' This Finally block runs whether the update succeeded or failed. The form closes,
                ' and the house list on 楼盘成交 is reloaded so its 房屋状态 column shows the new status.
                Me.Close()
                Dim MyConnect As SqlConnection
                MyConnect = New SqlConnection
                MyConnect.ConnectionString = "server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & ""
                MyConnect.Open()
                Dim MyDataAdapter As SqlDataAdapter
                Dim MyDataTable As DataTable
                ' The 房, 厅 and 卫 columns are joined with their suffixes into a single 房型结构 column.
                ' Column 0, id, is hidden in the grid after binding.
                MyDataAdapter = New SqlDataAdapter("SELECT [id],[房源编号],[房源类型],[所在城区],[房屋面积],[房屋价格],[房屋类型],[所在楼层],[楼层总数],[建房年代],[装修标准],[房]+'房' +[厅]+'厅'+ [卫]+'卫' as 房型结构,[户型],[具体地址],[产权],[房屋状态],[房屋来源]  FROM house ", MyConnect)
                MyDataTable = New DataTable
                MyDataAdapter.Fill(MyDataTable)
                楼盘成交.DataGridViewX1.DataSource = MyDataTable
                楼盘成交.DataGridViewX1.Columns(0).Visible = False
                MyConnect.Close()
            End Try
    End Sub

    ''' <summary>
    ''' Renting prices are monthly, so the unit label becomes 元/月; unchecking switches it back to 元.
    ''' </summary>
    Private Sub CheckBoxX1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxX1.CheckedChanged
        If CheckBoxX1.Checked Then
            LabelX21.Text = "元/月"
        Else
            LabelX21.Text = "元"
        End If
    End Sub

    ''' <summary>
    ''' This also writes the shared unit label but in the opposite sense, so the label reflects
    ''' whichever checkbox changed last.
    ''' </summary>
    Private Sub CheckBoxX2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxX2.CheckedChanged
        If CheckBoxX2.Checked Then
            LabelX21.Text = "元"
        Else
            LabelX21.Text = "元/月"
        End If
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        Me.Close()
    End Sub
End Class
