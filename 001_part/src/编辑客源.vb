' Sets up a customer editing form. On load, it fills seven drop-down lists from seven lookup
' tables, each headed by a "请选择" placeholder row at index 0, and typed keys are swallowed so users
' can only pick from the lists. The delete button removes the selected grid row's record from
' house_kehu after a Yes/No confirmation. The save button calls update_kehu and then 重置空白, which
' blanks the text boxes and returns every list to its placeholder. Two check boxes each unlock or
' clear-and-lock a group of three text boxes.
Imports System.Data.SqlClient
Partial Public Class 编辑客源
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    Private Sub 编辑客源_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is built from sqlserverurl, uid, pwd and database, and all seven
        ' lookup loads below share it; the delete handler rebuilds the same string on its own.
        Dim Connection1 As String = "server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & ""

        '填充来源
        Dim qianhh As New SqlConnection(Connection1)
        Dim qianhhString As String
        qianhhString = "select * from HOUSE_FROM"
        Dim qianhDataSet As New DataSet
        Dim qianhDataAdapter As New SqlDataAdapter(qianhhString, qianhh)
        ' Fill opens the closed connection, reads, and closes it again, so no explicit Open/Close
        ' is needed here. The table is named "dw" but read back as Tables(0), which is the only
        ' table in this fresh DataSet.
        qianhDataAdapter.Fill(qianhDataSet, "dw")
        Dim qianhRow As DataRow
        ' NewRow gives a row with the lookup table's columns; only the display column is set, so
        ' the other columns stay DBNull.
        qianhRow = qianhDataSet.Tables(0).NewRow
        'ComboBoxEx1与数据库中ComboBoxEx1－->FORMTITEL字段相对应
        qianhRow("FORMTITEL") = "请选择"
        ' Inserting at position 0 puts the placeholder first. For example, three rows in
        ' HOUSE_FROM give four list items, with index 0 being "请选择". 重置空白 relies on that index.
        qianhDataSet.Tables(0).Rows.InsertAt(qianhRow, 0)
        ComboBoxEx1.DataSource = qianhDataSet.Tables(0)
        ComboBoxEx1.DisplayMember = "FORMTITEL"
        ' Value and display use the same column, so SelectedValue is the shown title text itself,
        ' not a key.
        ComboBoxEx1.ValueMember = "FORMTITEL"
        ' Clearing these locals does not free the table, since the combo box's DataSource still
        ' holds it.
        qianhDataSet = Nothing
        qianhDataAdapter = Nothing
        '填充状态
        Dim qianzh As New SqlConnection(Connection1)
        Dim qianzhString As String
        qianzhString = "select * from house_kh_zt"
        Dim qianzhDataSet As New DataSet
        Dim qianzhDataAdapter As New SqlDataAdapter(qianzhString, qianzh)
        qianzhDataAdapter.Fill(qianzhDataSet, "dw")
        Dim qianzhRow As DataRow
        qianzhRow = qianzhDataSet.Tables(0).NewRow
        'ComboBoxEx2与数据库中ComboBoxEx2－->zt_title字段相对应
        qianzhRow("zt_title") = "请选择"
        ' Same placeholder pattern for the status list, keyed on zt_title.
        qianzhDataSet.Tables(0).Rows.InsertAt(qianzhRow, 0)
        ComboBoxEx2.DataSource = qianzhDataSet.Tables(0)
        ComboBoxEx2.DisplayMember = "zt_title"
        ComboBoxEx2.ValueMember = "zt_title"
        qianzhDataSet = Nothing
        qianzhDataAdapter = Nothing
        '填充用途
        Dim qianyt As New SqlConnection(Connection1)
        Dim qianytString As String
        qianytString = "select * from HOUSE_purpose"
        Dim qianytDataSet As New DataSet
        Dim qianytDataAdapter As New SqlDataAdapter(qianytString, qianyt)
        qianytDataAdapter.Fill(qianytDataSet, "dw")
        Dim qianytRow As DataRow
        qianytRow = qianytDataSet.Tables(0).NewRow
        'ComboBoxEx3与数据库中ComboBoxEx3－->purpose_title字段相对应
        qianytRow("purpose_title") = "请选择"
        ' Same pattern for the purpose list, keyed on purpose_title.
        qianytDataSet.Tables(0).Rows.InsertAt(qianytRow, 0)
        ComboBoxEx3.DataSource = qianytDataSet.Tables(0)
        ComboBoxEx3.DisplayMember = "purpose_title"
        ComboBoxEx3.ValueMember = "purpose_title"
        qianytDataSet = Nothing
        qianytDataAdapter = Nothing
        '填充物业类别
        Dim qianrd As New SqlConnection(Connection1)
        Dim qianrdString As String
        qianrdString = "select * from HOUSE_class"
        Dim qianrdDataSet As New DataSet
        Dim qianrdDataAdapter As New SqlDataAdapter(qianrdString, qianrd)
        qianrdDataAdapter.Fill(qianrdDataSet, "dw")
        Dim qianrdRow As DataRow
        qianrdRow = qianrdDataSet.Tables(0).NewRow
        'ComboBoxEx4与数据库中ComboBoxEx4－->class_name字段相对应
        qianrdRow("class_name") = "请选择"
        ' Same pattern for the property class list, keyed on class_name.
        qianrdDataSet.Tables(0).Rows.InsertAt(qianrdRow, 0)
        ComboBoxEx4.DataSource = qianrdDataSet.Tables(0)
        ComboBoxEx4.DisplayMember = "class_name"
        ComboBoxEx4.ValueMember = "class_name"
        qianrdDataSet = Nothing
        qianrdDataAdapter = Nothing
        '填充装修
        Dim qianzx As New SqlConnection(Connection1)
        Dim qianzxString As String
        qianzxString = "select * from house_zx"
        Dim qianzxDataSet As New DataSet
        Dim qianzxDataAdapter As New SqlDataAdapter(qianzxString, qianzx)
        qianzxDataAdapter.Fill(qianzxDataSet, "dw")
        Dim qianzxRow As DataRow
        qianzxRow = qianzxDataSet.Tables(0).NewRow
        'ComboBoxEx5与数据库中ComboBoxEx5－->zx_title字段相对应
        qianzxRow("zx_title") = "请选择"
        ' Same pattern for the decoration list, keyed on zx_title.
        qianzxDataSet.Tables(0).Rows.InsertAt(qianzxRow, 0)
        ComboBoxEx5.DataSource = qianzxDataSet.Tables(0)
        ComboBoxEx5.DisplayMember = "zx_title"
        ComboBoxEx5.ValueMember = "zx_title"
        qianzxDataSet = Nothing
        qianzxDataAdapter = Nothing
        '填充区域
        Dim qianqu As New SqlConnection(Connection1)
        Dim qianquSring As String
        qianquSring = "select * from house_qy"
        Dim qianquDataSet As New DataSet
        Dim qianquDataAdapter As New SqlDataAdapter(qianquSring, qianqu)
        qianquDataAdapter.Fill(qianquDataSet, "dw")
        Dim qianquRow As DataRow
        qianquRow = qianquDataSet.Tables(0).NewRow
        'ComboBoxEx6与数据库中ComboBoxEx6－->qy_title字段相对应
        qianquRow("qy_title") = "请选择"
        ' Same pattern for the area list, keyed on qy_title.
        qianquDataSet.Tables(0).Rows.InsertAt(qianquRow, 0)
        ComboBoxEx6.DataSource = qianquDataSet.Tables(0)
        ComboBoxEx6.DisplayMember = "qy_title"
        ComboBoxEx6.ValueMember = "qy_title"
        qianquDataSet = Nothing
        qianquDataAdapter = Nothing
        '填充楼型
        Dim qianlx As New SqlConnection(Connection1)
        Dim qianlxSring As String
        qianlxSring = "select * from house_lx"
        Dim qianlxDataSet As New DataSet
        Dim qianlxDataAdapter As New SqlDataAdapter(qianlxSring, qianlx)
        qianlxDataAdapter.Fill(qianlxDataSet, "dw")
        Dim qianlxRow As DataRow
        qianlxRow = qianlxDataSet.Tables(0).NewRow
        'ComboBoxEx7与数据库中ComboBoxEx7－->house_lxt字段相对应
        qianlxRow("house_lxt") = "请选择"
        ' Same pattern for the building type list, keyed on house_lxt.
        qianlxDataSet.Tables(0).Rows.InsertAt(qianlxRow, 0)
        ComboBoxEx7.DataSource = qianlxDataSet.Tables(0)
        ComboBoxEx7.DisplayMember = "house_lxt"
        ComboBoxEx7.ValueMember = "house_lxt"
        qianlxDataSet = Nothing
        qianlxDataAdapter = Nothing

    End Sub
    ''' <summary>
    ''' Marking every KeyPress handled discards typed characters, so the list can't hold free text.
    ''' The other six lists below use the same handler.
    ''' </summary>
    Private Sub ComboBoxEx1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxEx1.KeyPress
        e.Handled = True
    End Sub
    Private Sub ComboBoxEx2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxEx2.KeyPress
        e.Handled = True
    End Sub
    Private Sub ComboBoxEx3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxEx3.KeyPress
        e.Handled = True
    End Sub
    Private Sub ComboBoxEx4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxEx4.KeyPress
        e.Handled = True
    End Sub
    Private Sub ComboBoxEx5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxEx5.KeyPress
        e.Handled = True
    End Sub
    Private Sub ComboBoxEx6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxEx6.KeyPress
        e.Handled = True
    End Sub
    Private Sub ComboBoxEx7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxEx7.KeyPress
        e.Handled = True
    End Sub
    Private Sub ButtonX3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        '删除功能实现
        If DataGridViewX1.CurrentRow Is Nothing Then MessageBox.Show("请先选择行") : Exit Sub
        ' The first cell of the current grid row is taken as the house_kehu id to delete.
        Dim id = DataGridViewX1.CurrentRow.Cells(0).Value
        Dim result As DialogResult = MsgBox("请确认是否删除该客户信息", MsgBoxStyle.YesNo, "警告")
        If result = DialogResult.Yes Then
            'SQL语句是根据id编号
            Dim Sql_B As String = "DELETE FROM house_kehu WHERE  id=@id"
            Dim cn As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")

            Dim cma As New SqlCommand(Sql_B, cn)
            ' The id is passed as a parameter rather than joined into the SQL text.
            cma.Parameters.AddWithValue("@id", id)
            Try
                cma.Connection.Open()
                cma.ExecuteNonQuery()
                ' The affected-row count from ExecuteNonQuery is not checked, so this message
                ' appears whenever the command runs without an exception.
                MessageBox.Show("成功删除客户信息", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Finally
                ' Finally runs on success and on error, so the connection is closed either way;
                ' the check skips Close when Open itself failed.
                If cn.State = ConnectionState.Open Then
                    cn.Close()
                End If
            End Try
        End If
    End Sub
    '保存按钮
    Private Sub ButtonX2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        ' Saving must come before clearing, or the blanked fields would be what gets saved.
        Call update_kehu()
        Call 重置空白()
    End Sub
    '清空编辑内容
    Sub 重置空白()
        ' Twenty-two text boxes are cleared here; TextBoxX1, X12–X15 and X22–X23 are not in the
        ' list and keep their text.
        For Each t In {TextBoxX2, TextBoxX3, TextBoxX4, TextBoxX5, TextBoxX6, TextBoxX7, TextBoxX8, TextBoxX9, TextBoxX10, TextBoxX11, TextBoxX16, TextBoxX17, TextBoxX18, TextBoxX19, TextBoxX20, TextBoxX21, TextBoxX24, TextBoxX25, TextBoxX26, TextBoxX27, TextBoxX28, TextBoxX29}
            t.Text = ""
        Next
        For Each c In {ComboBoxEx1, ComboBoxEx2, ComboBoxEx3, ComboBoxEx4, ComboBoxEx5, ComboBoxEx6, ComboBoxEx7}
            ' Index 0 is the "请选择" row inserted at load, so each list returns to its placeholder
            ' rather than losing its selection.
            c.SelectedIndex = 0
        Next
        ' Unchecking a box that was checked raises its CheckedChanged handler, which also locks
        ' that box's three text boxes. A box that was already unchecked raises no event.
        CheckBoxX1.Checked = False
        CheckBoxX2.Checked = False
        Command1.Text = ""
    End Sub
    ''' <summary>
    ''' Unchecked clears TextBoxX16, X18 and X20 and makes them read-only. Checked only unlocks
    ''' them, so they start blank after a prior uncheck.
    ''' </summary>
    Private Sub CheckBoxX1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxX1.CheckedChanged
        If CheckBoxX1.Checked = False Then
            TextBoxX16.Text = ""
            TextBoxX18.Text = ""
            TextBoxX20.Text = ""
            TextBoxX16.ReadOnly = True
            TextBoxX18.ReadOnly = True
            TextBoxX20.ReadOnly = True
        Else
            TextBoxX16.ReadOnly = False
            TextBoxX18.ReadOnly = False
            TextBoxX20.ReadOnly = False
        End If
    End Sub
    ''' <summary>
    ''' Same rule for TextBoxX17, X19 and X21, driven by CheckBoxX2.
    ''' </summary>
    Private Sub CheckBoxX2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxX2.CheckedChanged
        If CheckBoxX2.Checked = False Then
            TextBoxX17.Text = ""
            TextBoxX19.Text = ""
            TextBoxX21.Text = ""
            TextBoxX17.ReadOnly = True
            TextBoxX19.ReadOnly = True
            TextBoxX21.ReadOnly = True
        Else
            TextBoxX17.ReadOnly = False
            TextBoxX19.ReadOnly = False
            TextBoxX21.ReadOnly = False
        End If
    End Sub
End Class
