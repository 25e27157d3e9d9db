' Saves edits to one row of the house table from this form's controls, and switches which price
' boxes can be edited. ButtonX2_Click builds a parameterized UPDATE keyed by the id held in
' Command9. When CheckBoxX7 is checked, only the descriptive, layout and owner columns are
' written. Otherwise, when CheckBoxX1, X2 or X3 is checked, the listing kind and six rent/sale
' price columns are written as well. After either attempt the id box is cleared and 搜索房源 is
' called, and the checkbox click handlers lock and clear the price boxes that don't apply to the
' chosen kind.
Imports System
Imports System.Data.OleDb
Imports System.Data
Imports System.Math
Imports System.Data.SqlClient
Partial Public Class 编辑房源
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    ''' <summary>
    ''' CheckBoxX7 is tested first, so it wins when several boxes are checked. If neither X7 nor any
    ''' of X1–X3 is checked, both branches are skipped and nothing is saved or shown.
    ''' </summary>
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        ' Builds the layout text from the three count boxes; for example f1 "3", f2 "2" and f3 "1"
        ' give "3房2厅1卫". Both sides are strings, so + concatenates rather than adds.
        Dim hx = f1.Text + "房" + f2.Text + "厅" + f3.Text + "卫"
        If CheckBoxX7.Checked = True Then
            Dim sql = "update house set 所在城区=@所在城区,房屋面积=@房屋面积,房屋价格=@房屋价格 ," & _
                       "房屋类型=@房屋类型 ,所在楼层=@所在楼层,楼层总数=@楼层总数,建房年代=@建房年代,装修标准=@装修标准,房型结构=@房型结构," & _
                       "户型=@户型,具体地址=@具体地址,配备设施=@配备设施,房源详情=@房源详情,产权=@产权,房屋状态=@房屋状态,房屋来源=@房屋来源,业主姓名=@业主姓名,业主电话=@业主电话,业主手机=@业主手机,业主说明=@业主说明,房=@房,卫=@卫,厅=@厅 where id=@id"
            ' The connection string is assembled from the variables sqlserverurl, uid, pwd and
            ' database.
            Dim myConnection As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
            Dim myCommand As New SqlCommand(sql, myConnection)
            ' Appending "" turns a Nothing SelectedValue (no item chosen) into an empty string, so
            ' the parameter always carries a value.
            myCommand.Parameters.AddWithValue("@所在城区", ComboBoxEx3.SelectedValue & "")
            ' Text boxes are passed as strings. If a target column is numeric, SQL Server converts
            ' the text at execution, and a non-numeric entry raises an error that the Catch below
            ' shows.
            myCommand.Parameters.AddWithValue("@房屋面积", TextBoxX13.Text)
            myCommand.Parameters.AddWithValue("@房屋价格", TextBoxX22.Text)
            myCommand.Parameters.AddWithValue("@房屋类型", ComboBoxEx5.SelectedValue & "")
            myCommand.Parameters.AddWithValue("@所在楼层", TextBoxX16.Text)
            myCommand.Parameters.AddWithValue("@楼层总数", TextBoxX23.Text)
            myCommand.Parameters.AddWithValue("@建房年代", TextBoxX10.Text)
            myCommand.Parameters.AddWithValue("@装修标准", ComboBoxEx6.SelectedValue & "")
            myCommand.Parameters.AddWithValue("@房型结构", hx)
            myCommand.Parameters.AddWithValue("@户型", ComboBoxEx4.SelectedValue & "")
            myCommand.Parameters.AddWithValue("@具体地址", TextBoxX11.Text)
            myCommand.Parameters.AddWithValue("@配备设施", TextBoxX12.Text)
            myCommand.Parameters.AddWithValue("@房源详情", TextBoxX2.Text)
            myCommand.Parameters.AddWithValue("@产权", ComboBoxEx7.SelectedValue & "")
            myCommand.Parameters.AddWithValue("@房屋状态", ComboBoxEx2.SelectedValue & "")
            myCommand.Parameters.AddWithValue("@房屋来源", ComboBoxEx1.SelectedValue & "")
            myCommand.Parameters.AddWithValue("@业主姓名", TextBoxX25.Text)
            myCommand.Parameters.AddWithValue("@业主电话", TextBoxX26.Text)
            myCommand.Parameters.AddWithValue("@业主手机", TextBoxX27.Text)
            myCommand.Parameters.AddWithValue("@业主说明", TextBoxX28.Text)
            ' @卫 takes f3 and @厅 takes f2, matching hx, where f2 is the 厅 count and f3 the 卫
            ' count.
            myCommand.Parameters.AddWithValue("@房", f1.Text)
            myCommand.Parameters.AddWithValue("@卫", f3.Text)
            myCommand.Parameters.AddWithValue("@厅", f2.Text)
            ' If this id matches no row, ExecuteNonQuery updates nothing and raises no error.
            myCommand.Parameters.AddWithValue("@id", Command9.Text & "")
            Try
                myCommand.Connection.Open()
                myCommand.ExecuteNonQuery()
                ' Shown whenever the statement runs without an exception, even when zero rows were
                ' affected.
                MessageBox.Show("成功保存房源信息", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                ' Every exception, including a failed Open, ends here as a message box; nothing is
                ' rethrown.
                MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Finally
                ' Open may have thrown, so Close is attempted only if the connection actually
                ' opened.
                If myConnection.State = ConnectionState.Open Then
                    myConnection.Close()
                End If
                ' Done in Finally, so the id is cleared and the list refreshed on success and on
                ' failure alike. A second click without loading a row again sends an empty id.
                Command9.Text = ""
                搜索房源()
            End Try
            Exit Sub

        ElseIf CheckBoxX1.Checked = True Or CheckBoxX2.Checked = True Or CheckBoxX3.Checked = True Then
            Dim sql As String
            Dim 房源类型 As Object
            ' X1 takes precedence over X2, and X2 over X3. 房源类型 is always set here, because this
            ' branch is entered only when one of the three is checked.
            If CheckBoxX1.Checked = True Then
                房源类型 = "出租"
            ElseIf CheckBoxX2.Checked = True Then
                房源类型 = "出售"
            ElseIf CheckBoxX3.Checked = True Then
                房源类型 = "租售"
            End If
            ' Same statement as the X7 branch, plus 房源类型 and the six price columns. Price boxes
            ' that the checkbox handlers cleared are written as empty strings.
            sql = "update house set 所在城区=@所在城区,房屋面积=@房屋面积,房屋价格=@房屋价格 ," & _
                   "房屋类型=@房屋类型 ,所在楼层=@所在楼层,楼层总数=@楼层总数,建房年代=@建房年代,装修标准=@装修标准,房型结构=@房型结构," & _
                   "户型=@户型,具体地址=@具体地址,配备设施=@配备设施,房源详情=@房源详情,产权=@产权,房屋状态=@房屋状态,房屋来源=@房屋来源,业主姓名=@业主姓名,业主电话=@业主电话,业主手机=@业主手机,业主说明=@业主说明,房=@房,卫=@卫,厅=@厅,房源类型=@房源类型,租单价=@租单价,租总价=@租总价,售单价=@售单价,售总价=@售总价,售底价=@售底价,租底价=@租底价 where id=@id"
            Dim myConnection As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
            Dim myCommand As New SqlCommand(sql, myConnection)
            myCommand.Parameters.AddWithValue("@所在城区", ComboBoxEx3.SelectedValue & "")
            myCommand.Parameters.AddWithValue("@房屋面积", TextBoxX13.Text)
            myCommand.Parameters.AddWithValue("@房屋价格", TextBoxX22.Text)
            myCommand.Parameters.AddWithValue("@房屋类型", ComboBoxEx5.SelectedValue & "")
            myCommand.Parameters.AddWithValue("@所在楼层", TextBoxX16.Text)
            myCommand.Parameters.AddWithValue("@楼层总数", TextBoxX23.Text)
            myCommand.Parameters.AddWithValue("@建房年代", TextBoxX10.Text)
            myCommand.Parameters.AddWithValue("@装修标准", ComboBoxEx6.SelectedValue & "")
            myCommand.Parameters.AddWithValue("@房型结构", hx)
            myCommand.Parameters.AddWithValue("@户型", ComboBoxEx4.SelectedValue & "")
            myCommand.Parameters.AddWithValue("@具体地址", TextBoxX11.Text)
            myCommand.Parameters.AddWithValue("@配备设施", TextBoxX12.Text)
            myCommand.Parameters.AddWithValue("@房源详情", TextBoxX2.Text)
            myCommand.Parameters.AddWithValue("@产权", ComboBoxEx7.SelectedValue & "")
            myCommand.Parameters.AddWithValue("@房屋状态", ComboBoxEx2.SelectedValue & "")
            myCommand.Parameters.AddWithValue("@房屋来源", ComboBoxEx1.SelectedValue & "")
            myCommand.Parameters.AddWithValue("@业主姓名", TextBoxX25.Text)
            myCommand.Parameters.AddWithValue("@业主电话", TextBoxX26.Text)
            myCommand.Parameters.AddWithValue("@业主手机", TextBoxX27.Text)
            myCommand.Parameters.AddWithValue("@业主说明", TextBoxX28.Text)
            myCommand.Parameters.AddWithValue("@房", f1.Text)
            myCommand.Parameters.AddWithValue("@卫", f3.Text)
            myCommand.Parameters.AddWithValue("@厅", f2.Text)
            ' 房源类型 is declared As Object; appending "" passes it as a string.
            myCommand.Parameters.AddWithValue("@房源类型", 房源类型 & "")
            ' Rent prices come from TextBoxX17, X18 and X14, and sale prices from X19, X20 and
            ' X15. These are the same two groups the checkbox click handlers lock and clear.
            myCommand.Parameters.AddWithValue("@租单价", TextBoxX17.Text)
            myCommand.Parameters.AddWithValue("@租总价", TextBoxX18.Text)
            myCommand.Parameters.AddWithValue("@售单价", TextBoxX19.Text)
            myCommand.Parameters.AddWithValue("@售总价", TextBoxX20.Text)
            myCommand.Parameters.AddWithValue("@售底价", TextBoxX15.Text)
            myCommand.Parameters.AddWithValue("@租底价", TextBoxX14.Text)
            ' Same id source as the X7 branch, with the same zero-row behaviour.
            myCommand.Parameters.AddWithValue("@id", Command9.Text & "")
            Try
                myCommand.Connection.Open()
                myCommand.ExecuteNonQuery()
                MessageBox.Show("成功保存房源信息", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Finally
                If myConnection.State = ConnectionState.Open Then
                    myConnection.Close()
                End If
                ' As in the first branch, the id is cleared and the search re-run whatever the
                ' outcome.
                Command9.Text = ""
                搜索房源()
            End Try
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Marking the KeyPress handled discards typed characters, so the value changes only through
    ''' the drop-down. Arrow keys don't raise KeyPress and still work.
    ''' </summary>
    Private Sub ComboBoxEx1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxEx1.KeyPress
        e.Handled = True
    End Sub

    Private Sub ComboBoxEx2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxEx2.KeyPress
        e.Handled = True

    End Sub

    Private Sub ComboBoxEx3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxEx3.KeyPress
        e.Handled = True

    End Sub

    Private Sub ComboBoxEx4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxEx4.KeyPress
        e.Handled = True

    End Sub

    Private Sub ComboBoxEx5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxEx5.KeyPress
        e.Handled = True

    End Sub

    Private Sub ComboBoxEx6_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxEx6.KeyPress
        e.Handled = True

    End Sub

    Private Sub ComboBoxEx7_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxEx7.KeyPress
        e.Handled = True

    End Sub

    ''' <summary>
    ''' Typed characters are discarded, so the user can't edit this box by keyboard; code can still
    ''' set its Text.
    ''' </summary>
    Private Sub TextBoxX8_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxX8.KeyPress
        e.Handled = True

    End Sub

    Private Sub TextBoxX7_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxX7.KeyPress
        e.Handled = True

    End Sub

    Private Sub TextBoxX4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxX4.KeyPress
        e.Handled = True

    End Sub

    Private Sub TextBoxX6_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxX6.KeyPress
        e.Handled = True

    End Sub

    Private Sub TextBoxX5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxX5.KeyPress
        e.Handled = True

    End Sub

    Private Sub TextBoxX3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxX3.KeyPress
        e.Handled = True

    End Sub

    ''' <summary>
    ''' Rent mode: the rent boxes become editable and keep their text. The sale boxes are locked and
    ''' emptied, so the save writes empty sale prices.
    ''' </summary>
    Private Sub CheckBoxX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxX1.Click
        TextBoxX19.ReadOnly = True
        TextBoxX20.ReadOnly = True
        TextBoxX15.ReadOnly = True
        TextBoxX17.ReadOnly = False
        TextBoxX18.ReadOnly = False
        TextBoxX14.ReadOnly = False
        TextBoxX19.Text = ""
        TextBoxX20.Text = ""
        TextBoxX15.Text = ""
    End Sub

    ''' <summary>
    ''' Sale mode, the mirror of the rent handler: the rent boxes are locked and emptied, and the
    ''' sale boxes become editable.
    ''' </summary>
    Private Sub CheckBoxX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxX2.Click
        TextBoxX19.ReadOnly = False
        TextBoxX20.ReadOnly = False
        TextBoxX15.ReadOnly = False
        TextBoxX17.ReadOnly = True
        TextBoxX18.ReadOnly = True
        TextBoxX14.ReadOnly = True

        TextBoxX17.Text = ""
        TextBoxX18.Text = ""
        TextBoxX14.Text = ""

    End Sub

    ''' <summary>
    ''' Rent-and-sale mode: all six price boxes become editable, but all are also emptied, so any
    ''' prices already entered are lost.
    ''' </summary>
    Private Sub CheckBoxX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxX3.Click
        TextBoxX19.ReadOnly = False
        TextBoxX20.ReadOnly = False
        TextBoxX15.ReadOnly = False
        TextBoxX17.ReadOnly = False
        TextBoxX18.ReadOnly = False
        TextBoxX14.ReadOnly = False
        TextBoxX17.Text = ""
        TextBoxX18.Text = ""
        TextBoxX14.Text = ""
        TextBoxX19.Text = ""
        TextBoxX20.Text = ""
        TextBoxX15.Text = ""
    End Sub

    ''' <summary>
    ''' Locks all six price boxes without clearing them. The X7 save branch doesn't write the price
    ''' columns, so their contents are ignored.
    ''' </summary>
    Private Sub CheckBoxX7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxX7.Click
        TextBoxX17.ReadOnly = True
        TextBoxX18.ReadOnly = True
        TextBoxX14.ReadOnly = True
        TextBoxX19.ReadOnly = True
        TextBoxX20.ReadOnly = True
        TextBoxX15.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Deletion is done entirely by 删除房源; this handler only forwards the click.
    ''' </summary>
    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        删除房源()
    End Sub
End Class
