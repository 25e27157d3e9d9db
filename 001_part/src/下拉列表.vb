Imports System.Data.SqlClient
''' <summary>
''' 新增房源、新建客源的下拉框：从查找表读出全部条目，首行为 请选择，同 编辑房源_Load 的做法。
''' </summary>
Module 下拉列表
    ''' <summary>
    ''' Fills combo with every row of table plus a placeholder row.
    ''' </summary>
    Sub 填充(ByVal combo As DevComponents.DotNetBar.Controls.ComboBoxEx, ByVal table As String, ByVal title As String)
        Dim cnn As New SqlConnection("server=" & My.Settings.server & ";UID=" & My.Settings.id & ";PWD=" & My.Settings.pwd & "; database=" & My.Settings.datebase & "")
        Dim ds As New DataSet
        Dim da As New SqlDataAdapter("select * from " & table, cnn)
        da.Fill(ds, "dw")
        Dim myRow As DataRow = ds.Tables(0).NewRow
        myRow(title) = "请选择"
        ' Inserting at index 0 puts 请选择 first, so a newly opened form shows it; the row's other
        ' columns stay empty.
        ds.Tables(0).Rows.InsertAt(myRow, 0)
        combo.DataSource = ds.Tables(0)
        combo.DisplayMember = title
        ' Value and display use the same column, so SelectedValue is the shown text, including 请选择
        ' when nothing else was picked.
        combo.ValueMember = title
    End Sub
End Module
