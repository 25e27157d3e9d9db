Imports System.Data.SqlClient

Public Class 新增房源
    ''' <summary>
    ''' These settings are read once when the form is built, and each save joins them into a new
    ''' connection string.
    ''' </summary>
    Dim sqlserverurl = My.Settings.server
    Dim uid = My.Settings.id
    Dim pwd = My.Settings.pwd
    Dim database = My.Settings.datebase

    ''' <summary>
    ''' Seven boxes are filled from seven lookup tables; the column named for each box is the text
    ''' the insert later stores through SelectedValue.
    ''' </summary>
    Private Sub 新增房源_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        下拉列表.填充(ComboBoxEx1, "HOUSE_FROM", "FORMTITEL")
        下拉列表.填充(ComboBoxEx2, "HOUSE_zt", "zt_title")
        下拉列表.填充(ComboBoxEx3, "house_qy", "qy_title")
        下拉列表.填充(ComboBoxEx5, "house_lx", "house_lxt")
        下拉列表.填充(ComboBoxEx6, "house_zx", "zx_title")
        下拉列表.填充(ComboBoxEx4, "house_hx", "hx_title")
        下拉列表.填充(ComboBoxEx7, "house_cq", "cq_title")
    End Sub

    '只能从列表中选择
    Private Sub ComboBoxEx_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxEx1.KeyPress, ComboBoxEx2.KeyPress, ComboBoxEx3.KeyPress, ComboBoxEx4.KeyPress, ComboBoxEx5.KeyPress, ComboBoxEx6.KeyPress, ComboBoxEx7.KeyPress
        ' Marking each key press handled keeps typed characters out of the box, so its value comes
        ' from the list.
        e.Handled = True
    End Sub

    ''' <summary>
    ''' 出租 locks and empties the sale boxes, 出售 the rent boxes, 租售 opens all six.
    ''' </summary>
    Private Sub 房源类型_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxX1.Click, CheckBoxX2.Click, CheckBoxX3.Click
        ' The rent boxes lock and empty when 出售 (CheckBoxX2) is checked, and the sale boxes do the
        ' same for 出租 (CheckBoxX1); e.g. with 出租 checked the sale boxes go read-only and are
        ' cleared, so the insert stores "" for 售单价, 售总价 and 售底价.
        For Each t In {TextBoxX17, TextBoxX18, TextBoxX14}
            t.ReadOnly = CheckBoxX2.Checked
            If t.ReadOnly Then t.Text = ""
        Next
        For Each t In {TextBoxX19, TextBoxX20, TextBoxX15}
            t.ReadOnly = CheckBoxX1.Checked
            If t.ReadOnly Then t.Text = ""
        Next
    End Sub

    ''' <summary>
    ''' Inserts one house row with the columns 编辑房源 saves plus 房源编号, 物业名称 and 添加人员.
    ''' 成交时间 stays NULL, which 楼盘成交 shows as 未成交.
    ''' </summary>
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        ' Trim makes a number made only of spaces count as missing, and the same trimmed text is
        ' what gets stored.
        If Trim(TextBoxX9.Text) = "" Then
            MessageBox.Show("房源编号必须填写", "警告", MessageBoxButtons.OK)
            Exit Sub
        End If
        ' 出租 is tested first, then 出售; with neither checked the type falls to 租售, whatever
        ' CheckBoxX3 shows.
        Dim 房源类型 = If(CheckBoxX1.Checked, "出租", If(CheckBoxX2.Checked, "出售", "租售"))
        ' The values list matches the column list one for one, except that 添加分店 gets a literal
        ' empty string instead of a parameter.
        Dim sql = "insert into house (房源编号,物业名称,房源类型,所在城区,房屋面积,房屋价格,房屋类型,所在楼层,楼层总数,建房年代,装修标准,房,厅,卫,房型结构," & _
                  "户型,具体地址,配备设施,房源详情,产权,房屋状态,房屋来源,添加人员,添加分店,业主姓名,业主电话,业主手机,业主说明,租单价,租总价,租底价,售单价,售总价,售底价) values " & _
                  "(@房源编号,@物业名称,@房源类型,@所在城区,@房屋面积,@房屋价格,@房屋类型,@所在楼层,@楼层总数,@建房年代,@装修标准,@房,@厅,@卫,@房型结构," & _
                  "@户型,@具体地址,@配备设施,@房源详情,@产权,@房屋状态,@房屋来源,@添加人员,'',@业主姓名,@业主电话,@业主手机,@业主说明,@租单价,@租总价,@租底价,@售单价,@售总价,@售底价)"
        Dim myConnection As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        Dim myCommand As New SqlCommand(sql, myConnection)
        myCommand.Parameters.AddWithValue("@房源编号", Trim(TextBoxX9.Text))
        myCommand.Parameters.AddWithValue("@物业名称", TextBoxX21.Text)
        myCommand.Parameters.AddWithValue("@房源类型", 房源类型)
        ' Appending "" turns a Nothing SelectedValue into an empty string, so every lookup column
        ' is bound as text.
        myCommand.Parameters.AddWithValue("@所在城区", ComboBoxEx3.SelectedValue & "")
        ' Area, price, floors and year are sent as the typed text; any conversion or rejection
        ' happens in SQL Server against each column's type.
        myCommand.Parameters.AddWithValue("@房屋面积", TextBoxX13.Text)
        myCommand.Parameters.AddWithValue("@房屋价格", TextBoxX22.Text)
        myCommand.Parameters.AddWithValue("@房屋类型", ComboBoxEx5.SelectedValue & "")
        myCommand.Parameters.AddWithValue("@所在楼层", TextBoxX16.Text)
        myCommand.Parameters.AddWithValue("@楼层总数", TextBoxX23.Text)
        myCommand.Parameters.AddWithValue("@建房年代", TextBoxX10.Text)
        myCommand.Parameters.AddWithValue("@装修标准", ComboBoxEx6.SelectedValue & "")
        myCommand.Parameters.AddWithValue("@房", f1.Text)
        myCommand.Parameters.AddWithValue("@厅", f2.Text)
        myCommand.Parameters.AddWithValue("@卫", f3.Text)
        ' The combined layout is built from the same three boxes, e.g. 3, 2 and 1 give 3房2厅1卫.
        myCommand.Parameters.AddWithValue("@房型结构", f1.Text & "房" & f2.Text & "厅" & f3.Text & "卫")
        myCommand.Parameters.AddWithValue("@户型", ComboBoxEx4.SelectedValue & "")
        myCommand.Parameters.AddWithValue("@具体地址", TextBoxX11.Text)
        myCommand.Parameters.AddWithValue("@配备设施", TextBoxX12.Text)
        myCommand.Parameters.AddWithValue("@房源详情", TextBoxX2.Text)
        myCommand.Parameters.AddWithValue("@产权", ComboBoxEx7.SelectedValue & "")
        myCommand.Parameters.AddWithValue("@房屋状态", ComboBoxEx2.SelectedValue & "")
        myCommand.Parameters.AddWithValue("@房屋来源", ComboBoxEx1.SelectedValue & "")
        ' Prefixing "" gives an empty name rather than Nothing when no user has been recorded.
        myCommand.Parameters.AddWithValue("@添加人员", "" & 登陆用户记录.真实姓名)
        myCommand.Parameters.AddWithValue("@业主姓名", TextBoxX25.Text)
        myCommand.Parameters.AddWithValue("@业主电话", TextBoxX26.Text)
        myCommand.Parameters.AddWithValue("@业主手机", TextBoxX27.Text)
        myCommand.Parameters.AddWithValue("@业主说明", TextBoxX28.Text)
        ' All six price boxes are sent whatever the type; the ones 房源类型_Click locked are already
        ' empty, so no earlier text is stored.
        myCommand.Parameters.AddWithValue("@租单价", TextBoxX17.Text)
        myCommand.Parameters.AddWithValue("@租总价", TextBoxX18.Text)
        myCommand.Parameters.AddWithValue("@租底价", TextBoxX14.Text)
        myCommand.Parameters.AddWithValue("@售单价", TextBoxX19.Text)
        myCommand.Parameters.AddWithValue("@售总价", TextBoxX20.Text)
        myCommand.Parameters.AddWithValue("@售底价", TextBoxX15.Text)
        Try
            myCommand.Connection.Open()
            myCommand.ExecuteNonQuery()
            MessageBox.Show("成功添加房源信息", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            ' Open can throw before the connection opens, so Close runs only for an open
            ' connection; the form stays open after either message.
            If myConnection.State = ConnectionState.Open Then
                myConnection.Close()
            End If
        End Try
    End Sub
End Class
