Imports System.Data.SqlClient

Public Class 新建客源
    ''' <summary>
    ''' Read once at construction; each save builds its own connection from these values.
    ''' </summary>
    Dim sqlserverurl = My.Settings.server
    Dim uid = My.Settings.id
    Dim pwd = My.Settings.pwd
    Dim database = My.Settings.datebase

    ''' <summary>
    ''' ComboBoxEx2 reads house_kh_zt rather than the house status table, so customer statuses are
    ''' kept apart from house statuses.
    ''' </summary>
    Private Sub 新建客源_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        下拉列表.填充(ComboBoxEx1, "HOUSE_FROM", "FORMTITEL")
        下拉列表.填充(ComboBoxEx2, "house_kh_zt", "zt_title")
        下拉列表.填充(ComboBoxEx3, "HOUSE_purpose", "purpose_title")
        下拉列表.填充(ComboBoxEx4, "HOUSE_class", "class_name")
        下拉列表.填充(ComboBoxEx5, "house_zx", "zx_title")
        下拉列表.填充(ComboBoxEx6, "house_qy", "qy_title")
        下拉列表.填充(ComboBoxEx7, "house_lx", "house_lxt")
    End Sub

    '只能从列表中选择
    Private Sub ComboBoxEx_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxEx1.KeyPress, ComboBoxEx2.KeyPress, ComboBoxEx3.KeyPress, ComboBoxEx4.KeyPress, ComboBoxEx5.KeyPress, ComboBoxEx6.KeyPress, ComboBoxEx7.KeyPress
        ' Handled key presses keep typed text out, so each stored value comes from the list.
        e.Handled = True
    End Sub

    '求租、求购未勾选时，对应价位和说明清空并锁定
    Private Sub CheckBoxX1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxX1.CheckedChanged, CheckBoxX2.CheckedChanged
        ' Both check boxes run this handler, so each group is recomputed every time; unchecking
        ' CheckBoxX1 (求租) locks and empties TextBoxX16, TextBoxX18 and TextBoxX20, and CheckBoxX2
        ' (求购) does the same for TextBoxX17, TextBoxX19 and TextBoxX21.
        For Each t In {TextBoxX16, TextBoxX18, TextBoxX20}
            t.ReadOnly = Not CheckBoxX1.Checked
            If t.ReadOnly Then t.Text = ""
        Next
        For Each t In {TextBoxX17, TextBoxX19, TextBoxX21}
            t.ReadOnly = Not CheckBoxX2.Checked
            If t.ReadOnly Then t.Text = ""
        Next
    End Sub

    '将低、高两框拼接成A→B形式，只填一边时只存该值（同 update_kehu）
    Function 区间(ByVal a As String, ByVal b As String) As String
        If a = "" And b <> "" Then Return Trim(b)
        If b = "" And a <> "" Then Return Trim(a)
        ' Worked cases: ("3","") gives 3, ("","5") gives 5, ("3","5") gives 3→5 and ("","") gives
        ' →; the emptiness tests use the untrimmed text, so (" ","5") gives →5.
        Return Trim(a) & "→" & Trim(b)
    End Function

    ''' <summary>
    ''' Inserts one house_kehu row with the columns update_kehu writes, plus 客户编号 and 添加人员.
    ''' </summary>
    Private Sub ButtonX2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        ' Trim makes a number of only spaces count as missing, and the trimmed text is what gets
        ' stored.
        If Trim(TextBoxX2.Text) = "" Then
            MessageBox.Show("客户编号必须填写", "警告", MessageBoxButtons.OK)
            Exit Sub
        End If
        ' update_kehu stores an empty build year as "" but the other two empty ranges as "→".
        Dim 建成年份 = If(TextBoxX8.Text = "" And TextBoxX9.Text = "", "", 区间(TextBoxX8.Text, TextBoxX9.Text))
        ' Both boxes checked give 租购, only CheckBoxX1 gives 求租, only CheckBoxX2 gives 求购, and
        ' neither gives an empty string.
        Dim 需求状态 = If(CheckBoxX1.Checked, If(CheckBoxX2.Checked, "租购", "求租"), If(CheckBoxX2.Checked, "求购", ""))
        ' The bracketed columns and @p0 to @p25 pair up by position, so a column added to one list
        ' must go at the same place in the other.
        Dim str = "insert into house_kehu ([客户编号],[来源],[状态],[物业名称],[物业用途],[物业类别],[装修程度],[具体地址],[所在区域],[房屋类型],[房间数量],[建筑面积],[建成年份]," & _
                  "[需求状态],[求租价],[求租说明],[求购价],[求购说明],[详细信息],[客户姓名],[联系电话],[联系手机],[联系地址],[备注说明],[其他需求],[添加人员]) values " & _
                  "(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p14,@p15,@p16,@p17,@p18,@p19,@p20,@p21,@p22,@p23,@p24,@p25)"
        Dim Conn As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        Dim myCmd As New SqlCommand(str, Conn)
        myCmd.Parameters.AddWithValue("@p0", Trim(TextBoxX2.Text))
        ' Appending "" makes a Nothing SelectedValue an empty string before binding.
        myCmd.Parameters.AddWithValue("@p1", ComboBoxEx1.SelectedValue & "")
        myCmd.Parameters.AddWithValue("@p2", ComboBoxEx2.SelectedValue & "")
        myCmd.Parameters.AddWithValue("@p3", TextBoxX11.Text)
        myCmd.Parameters.AddWithValue("@p4", ComboBoxEx3.SelectedValue & "")
        myCmd.Parameters.AddWithValue("@p5", ComboBoxEx4.SelectedValue & "")
        myCmd.Parameters.AddWithValue("@p6", ComboBoxEx5.SelectedValue & "")
        myCmd.Parameters.AddWithValue("@p7", TextBoxX3.Text)
        myCmd.Parameters.AddWithValue("@p8", ComboBoxEx6.SelectedValue & "")
        myCmd.Parameters.AddWithValue("@p9", ComboBoxEx7.SelectedValue & "")
        ' Rooms and area go through 区间 directly, so two empty boxes store → for each.
        myCmd.Parameters.AddWithValue("@p10", 区间(TextBoxX4.Text, TextBoxX5.Text))
        myCmd.Parameters.AddWithValue("@p11", 区间(TextBoxX6.Text, TextBoxX7.Text))
        myCmd.Parameters.AddWithValue("@p12", 建成年份)
        myCmd.Parameters.AddWithValue("@p13", 需求状态)
        ' The price range is joined without 区间, so a checked box with only the low side filled
        ' stores e.g. 2000→, with both empty just →, and an unchecked box stores "".
        myCmd.Parameters.AddWithValue("@p14", If(CheckBoxX1.Checked, Trim(TextBoxX16.Text) & "→" & Trim(TextBoxX18.Text), ""))
        myCmd.Parameters.AddWithValue("@p15", If(CheckBoxX1.Checked, Trim(TextBoxX20.Text), ""))
        myCmd.Parameters.AddWithValue("@p16", If(CheckBoxX2.Checked, Trim(TextBoxX17.Text) & "→" & Trim(TextBoxX19.Text), ""))
        myCmd.Parameters.AddWithValue("@p17", If(CheckBoxX2.Checked, Trim(TextBoxX21.Text), ""))
        myCmd.Parameters.AddWithValue("@p18", TextBoxX29.Text)
        myCmd.Parameters.AddWithValue("@p19", TextBoxX28.Text)
        myCmd.Parameters.AddWithValue("@p20", TextBoxX27.Text)
        myCmd.Parameters.AddWithValue("@p21", TextBoxX24.Text)
        myCmd.Parameters.AddWithValue("@p22", TextBoxX26.Text)
        myCmd.Parameters.AddWithValue("@p23", TextBoxX25.Text)
        myCmd.Parameters.AddWithValue("@p24", TextBoxX10.Text)
        ' Prefixing "" stores an empty name instead of Nothing when no user is recorded.
        myCmd.Parameters.AddWithValue("@p25", "" & 登陆用户记录.真实姓名)
        Try
            myCmd.Connection.Open()
            myCmd.ExecuteNonQuery()
            MessageBox.Show("成功添加客源信息", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            ' Close runs only when Open succeeded; the form stays open after either message, so a
            ' second click inserts another row.
            If Conn.State = ConnectionState.Open Then
                Conn.Close()
            End If
        End Try
    End Sub
End Class
