' Drives a settings form that maintains ten lookup lists, each shown in a ListViewEx with its own
' text boxes and add, edit and delete buttons. On load every list is filled. Selecting a row
' copies its column 1 and column 0 into that list's boxes, and a button then calls the matching
' add, edit or delete routine. The property-use delete shows the pattern in full: it refuses an
' empty key, runs a parameterised DELETE on a new connection, and reports the result. It then
' clears the boxes and reloads the list, so the view matches the table whether or not the delete
' worked.
Imports System.Data.SqlClient
Imports DevComponents.DotNetBar

Partial Public Class 系统设定
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

#Region "物业用途等的设定"

    ''' <summary>
    ''' Deletes the house_purpose row whose id equals 物业用途.Text. That box is filled from column 0 of
    ''' the selected ListViewEx10 row, so a row must be selected first.
    ''' </summary>
    Public Sub 删除物业用途()
        ' An empty key stops here with a prompt, before any connection is created.
        If 物业用途.Text = "" Then
            MessageBox.Show("请选择要删除的条目")
            Exit Sub
        End If

        '创建sql命令，删除物业用途表中点击的行中当前物业用途
        Dim sql As String = "DELETE FROM house_purpose WHERE  id=@id"
        '创建连接
        Dim sc As SqlConnection = New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        Dim sqlcmd As SqlCommand = New SqlCommand(sql, sc)
        ' The id is bound as a parameter rather than spliced into the SQL text. The box text is
        ' sent as a string value.
        sqlcmd.Parameters.AddWithValue("@id", 物业用途.Text)
        ' Any failure in Open or ExecuteNonQuery is caught and its message shown. A DELETE that
        ' matches no row does not raise, so it still reports success.
        Try
            sqlcmd.Connection.Open()
            sqlcmd.ExecuteNonQuery()
            MessageBox.Show("成功删除物业用途", "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Catch err As Exception
            MessageBox.Show(err.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Finally
            ' The connection is closed only if Open succeeded. If Open threw, the state is not
            ' Open and there is nothing to close.
            If (sc.State = ConnectionState.Open) Then
                sc.Close()
            End If
            ' Clearing the boxes and reloading runs in Finally. It happens after both success and
            ' failure, so a stale key is never left behind for a second delete.
            TextBoxX29.Text = ""
            TextBoxX28.Text = ""
            物业用途.Text = ""
            加载物业用途列表()
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' Fills all ten lists when the form opens, so every tab shows current rows before any
    ''' selection or button handler can run.
    ''' </summary>
    Private Sub 系统设定_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        加载来源列表()
        加载状态列表()
        加载区域列表()
        加载类型列表()
        加载装修列表()
        加载户型列表()
        加载产权列表()
        加载客户状态列表()
        加载物业类别列表()
        加载物业用途列表()
    End Sub

    ''' <summary>
    ''' Copies the clicked row into the source boxes: column 1 to TextBoxX2 and column 0 to 来源设定.
    ''' With no row selected, SelectedItems(0) raises. On Error Resume Next skips both assignments,
    ''' leaving the boxes unchanged.
    ''' </summary>
    Private Sub ListViewEx1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewEx1.Click
        On Error Resume Next
        TextBoxX2.Text = ListViewEx1.SelectedItems(0).SubItems(1).Text.ToString
        来源设定.Text = ListViewEx1.SelectedItems(0).SubItems(0).Text.ToString

    End Sub

    ''' <summary>
    ''' Same row-to-box copy for the status list, driven by Click as in the source list.
    ''' </summary>
    Private Sub ListViewEx2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewEx2.Click
        On Error Resume Next
        TextBoxX5.Text = ListViewEx2.SelectedItems(0).SubItems(1).Text.ToString
        状态设定.Text = ListViewEx2.SelectedItems(0).SubItems(0).Text.ToString

    End Sub

    ''' <summary>
    ''' Each button handler only forwards to its routine, so the routines can also be called from
    ''' code without a click.
    ''' </summary>
    Private Sub 添加来源按钮_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 添加来源按钮.Click
        添加来源()
    End Sub

    Private Sub 编辑来源按钮_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 编辑来源按钮.Click
        编辑来源()
    End Sub

    Private Sub 删除来源按钮_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 删除来源按钮.Click
        删除来源()
    End Sub

    Private Sub 添加状态按钮_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 添加状态按钮.Click
        添加状态()
    End Sub

    Private Sub 编辑状态按钮_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 编辑状态按钮.Click
        编辑状态()
    End Sub

    Private Sub 删除状态按钮_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 删除状态按钮.Click
        删除状态()
    End Sub

    Private Sub 添加区域按钮_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 添加区域按钮.Click
        添加区域()
    End Sub

    ''' <summary>
    ''' ButtonX1 is the delete button for the district list.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        删除区域()
    End Sub

    Private Sub 编辑区域按钮_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 编辑区域按钮.Click
        编辑区域()
    End Sub

    Private Sub 编辑类型按钮_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 编辑类型按钮.Click
        编辑类型()
    End Sub

    Private Sub 添加装修按钮_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 添加装修按钮.Click
        添加装修()
    End Sub

    Private Sub 编辑装修按钮_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 编辑装修按钮.Click
        编辑装修()
    End Sub

    Private Sub 添加类型按钮_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 添加类型按钮.Click
        添加类型()

    End Sub

    ''' <summary>
    ''' ButtonX2 deletes a type and ButtonX3 deletes a decoration standard.
    ''' </summary>
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        删除类型()
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        删除装修()
    End Sub

    ''' <summary>
    ''' The remaining lists use SelectedIndexChanged instead of Click. That event also fires when
    ''' the selection is cleared. The resulting index error is skipped, so the boxes keep the last
    ''' selected row.
    ''' </summary>
    Private Sub ListViewEx3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewEx3.SelectedIndexChanged
        On Error Resume Next
        TextBoxX8.Text = ListViewEx3.SelectedItems(0).SubItems(1).Text.ToString
        房屋区域.Text = ListViewEx3.SelectedItems(0).SubItems(0).Text.ToString

    End Sub

    Private Sub ListViewEx4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewEx4.SelectedIndexChanged
        On Error Resume Next
        TextBoxX11.Text = ListViewEx4.SelectedItems(0).SubItems(1).Text.ToString
        房屋类型.Text = ListViewEx4.SelectedItems(0).SubItems(0).Text.ToString

    End Sub

    Private Sub ListViewEx5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewEx5.SelectedIndexChanged
        On Error Resume Next
        TextBoxX14.Text = ListViewEx5.SelectedItems(0).SubItems(1).Text.ToString
        装修标准.Text = ListViewEx5.SelectedItems(0).SubItems(0).Text.ToString
    End Sub

    ''' <summary>
    ''' ButtonX5, ButtonX4 and ButtonX6 are the add, edit and delete buttons for layouts.
    ''' </summary>
    Private Sub ButtonX5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX5.Click
        添加户型()
    End Sub

    Private Sub ButtonX4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX4.Click
        编辑户型()
    End Sub

    Private Sub ButtonX6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX6.Click
        删除户型()
    End Sub

    Private Sub ListViewEx6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewEx6.SelectedIndexChanged
        On Error Resume Next
        TextBoxX17.Text = ListViewEx6.SelectedItems(0).SubItems(1).Text.ToString
        户型.Text = ListViewEx6.SelectedItems(0).SubItems(0).Text.ToString
    End Sub

    ''' <summary>
    ''' For this list, column 0 goes into Command1 rather than a named box, and column 1 goes into
    ''' TextBoxX20.
    ''' </summary>
    Private Sub ListViewEx7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewEx7.SelectedIndexChanged
        On Error Resume Next
        TextBoxX20.Text = ListViewEx7.SelectedItems(0).SubItems(1).Text.ToString
        Command1.Text = ListViewEx7.SelectedItems(0).SubItems(0).Text.ToString
    End Sub


    ''' <summary>
    ''' ButtonX7, ButtonX8 and ButtonX9 add, edit and delete ownership entries.
    ''' </summary>
    Private Sub ButtonX7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX7.Click
        添加产权()
    End Sub

    Private Sub ButtonX8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX8.Click
        编辑产权()
    End Sub


    Private Sub ButtonX9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX9.Click
        删除产权()
    End Sub

    ''' <summary>
    ''' ButtonX12, ButtonX11 and ButtonX10 are the add, edit and delete buttons for customer
    ''' statuses.
    ''' </summary>
    Private Sub ButtonX12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX12.Click
        添加客户状态()
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause and no body. The ButtonX15 click is wired to
    ''' ButtonX15_Click_1 below.
    ''' </summary>
    Private Sub ButtonX15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ButtonX11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX11.Click
        编辑客户状态()
    End Sub

    Private Sub ButtonX10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX10.Click
        删除客户状态()
    End Sub

    Private Sub ListViewEx8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewEx8.SelectedIndexChanged
        On Error Resume Next
        TextBoxX23.Text = ListViewEx8.SelectedItems(0).SubItems(1).Text.ToString
        客户状态.Text = ListViewEx8.SelectedItems(0).SubItems(0).Text.ToString
    End Sub

    ''' <summary>
    ''' Adds a property category. This is the handler actually bound to ButtonX15.Click.
    ''' </summary>
    Private Sub ButtonX15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX15.Click
        添加物业类别()
    End Sub

    Private Sub ListViewEx9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewEx9.SelectedIndexChanged
        On Error Resume Next
        TextBoxX26.Text = ListViewEx9.SelectedItems(0).SubItems(1).Text.ToString
        物业类别.Text = ListViewEx9.SelectedItems(0).SubItems(0).Text.ToString
    End Sub

    ''' <summary>
    ''' ButtonX14 edits and ButtonX13 deletes property categories.
    ''' </summary>
    Private Sub ButtonX14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX14.Click
        编辑物业类别()
    End Sub

    Private Sub ButtonX13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX13.Click
        删除物业类别()
    End Sub

    ''' <summary>
    ''' ButtonX18 adds a property use. ButtonX16 and ButtonX17 below delete and edit one.
    ''' </summary>
    Private Sub ButtonX18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX18.Click
        添加物业用途()
    End Sub

    ''' <summary>
    ''' Fills 物业用途 with column 0, the id that 删除物业用途 deletes by, and TextBoxX29 with column 1.
    ''' </summary>
    Private Sub ListViewEx10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewEx10.SelectedIndexChanged
        On Error Resume Next
        TextBoxX29.Text = ListViewEx10.SelectedItems(0).SubItems(1).Text.ToString
        物业用途.Text = ListViewEx10.SelectedItems(0).SubItems(0).Text.ToString
    End Sub

    ''' <summary>
    ''' Runs the delete routine above, which clears these same boxes afterwards.
    ''' </summary>
    Private Sub ButtonX16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX16.Click
        删除物业用途()
    End Sub

    Private Sub ButtonX17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX17.Click
        编辑物业用途()
    End Sub

End Class
