' Loads one client record into the edit form when a row of DataGridViewX1 is clicked. The id in
' the clicked row's first cell is kept in Command1 and used as the parameter of a one-row query on
' HOUSE_KEHU. Each column is copied into its control. Null columns show as blank, range columns
' are split across a low box and a high box, and 需求状态 decides which of the rent and purchase price
' groups are filled, checked and made editable. On Error Resume Next is active for the whole
' handler, so only the check after the query reports a failure.
Imports System.Data.SqlClient

Partial Public Class 编辑客源
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

#Region "修改"


    Private Sub DataGridViewX1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewX1.CellClick

        ' With no current row, Cells(0) below could not be read, so the handler stops before any
        ' field changes.
        If DataGridViewX1.CurrentRow Is Nothing Then Exit Sub
        ' From here on, a runtime error moves execution to the next statement and is stored in
        ' Err. The test after ExecuteReader reads that stored error.
        On Error Resume Next
        Dim idr As Object
        ' Column 0 of the grid must hold the table's id value, because it is the only key passed
        ' to the query.
        idr = DataGridViewX1.CurrentRow.Cells(0).Value


        ' Command1 gets the new id before the query runs. If the lookup fails, the error branch
        ' below clears it again.
        Command1.Text = idr

        Dim DRR As SqlDataReader
        ' The connection is built from the sqlserverurl, uid, pwd and database settings on each
        ' click and closed at the end of the handler.
        Dim CNN As New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")
        CNN.Open()

        ' The id goes in as a parameter, not as part of the SQL text. DRR.Read is called once, so
        ' only the first returned row is loaded.
        Dim CMM As New SqlCommand("SELECT *  FROM HOUSE_KEHU where [id] = @id", CNN)
        CMM.Parameters.AddWithValue("@id", idr)

        DRR = CMM.ExecuteReader()
        ' A failed lookup loads nothing: the error is shown and the id is cleared, so the fields
        ' left from the previous client cannot be saved under this client's id.
        If Err.Number <> 0 Then CNN.Close() : Command1.Text = "" : MessageBox.Show(Err.Description, "警告") : Exit Sub
        ' When no row matches, no control changes and Command1 keeps the clicked id.
        If DRR.Read Then
            If DRR("客户编号") Is DBNull.Value Then
                TextBoxX2.Text = ""
            Else
                TextBoxX2.Text = DRR("客户编号")
            End If
            If DRR("来源") Is DBNull.Value Then
                ComboBoxEx1.Text = ""
            Else
                ComboBoxEx1.Text = DRR("来源")
            End If
            If DRR("状态") Is DBNull.Value Then
                ComboBoxEx2.Text = ""
            Else

                ComboBoxEx2.Text = DRR("状态")
            End If
            If DRR("物业名称") Is DBNull.Value Then
                TextBoxX11.Text = ""
            Else
                TextBoxX11.Text = DRR("物业名称")
            End If
            If DRR("物业用途") Is DBNull.Value Then
                ComboBoxEx3.Text = ""
            Else
                ComboBoxEx3.Text = DRR("物业用途")
            End If
            If DRR("物业类别") Is DBNull.Value Then

            Else
                ComboBoxEx4.Text = DRR("物业类别")
            End If
            If DRR("装修程度") Is DBNull.Value Then
                ComboBoxEx5.Text = ""
            Else
                ComboBoxEx5.Text = DRR("装修程度")
            End If
            If DRR("具体地址") Is DBNull.Value Then
                TextBoxX3.Text = ""
            Else
                TextBoxX3.Text = DRR("具体地址")
            End If
            If DRR("所在区域") Is DBNull.Value Then
                ComboBoxEx6.Text = ""
            Else
                ComboBoxEx6.Text = DRR("所在区域")
            End If
            If DRR("房屋类型") Is DBNull.Value Then
                ComboBoxEx7.Text = ""
            Else
                ComboBoxEx7.Text = DRR("房屋类型")
            End If
            If DRR("房间数量") Is DBNull.Value Then
                TextBoxX4.Text = ""
                TextBoxX5.Text = ""
            Else
                Dim arr
                ' Range columns are stored as "low→high". For example, "2→3" puts 2 in TextBoxX4
                ' and 3 in TextBoxX5. An empty half clears its box.
                arr = Split(DRR("房间数量"), "→")
                If arr(0) = "" Then
                    TextBoxX4.Text = ""
                Else
                    TextBoxX4.Text = arr(0)
                End If
                If arr(1) = "" Then
                    TextBoxX5.Text = ""
                Else
                    TextBoxX5.Text = arr(1)
                End If
            End If

            If DRR("建筑面积") Is DBNull.Value Then
                TextBoxX6.Text = ""
                TextBoxX7.Text = ""
            Else

                Dim arr
                ' As for 房间数量, "→120" gives a blank TextBoxX6 and 120 in TextBoxX7.
                arr = Split(DRR("建筑面积"), "→")
                If arr(0) = "" Then
                    TextBoxX6.Text = ""
                Else
                    TextBoxX6.Text = arr(0)
                End If
                If arr(1) = "" Then
                    TextBoxX7.Text = ""
                Else
                    TextBoxX7.Text = arr(1)
                End If
            End If
            ' 建成年份 uses the same low→high form. For example, "1998→2005" puts 1998 in TextBoxX8
            ' and 2005 in TextBoxX9.
            If DRR("建成年份") Is DBNull.Value Then
                TextBoxX8.Text = ""
                TextBoxX9.Text = ""
            Else

                Dim arr
                arr = Split(DRR("建成年份"), "→")
                If arr(0) = "" Then
                    TextBoxX8.Text = ""
                Else
                    TextBoxX8.Text = arr(0)
                End If
                If arr(1) = "" Then
                    TextBoxX9.Text = ""
                Else
                    TextBoxX9.Text = arr(1)
                End If
            End If

            If DRR("详细信息") Is DBNull.Value Then
                TextBoxX29.Text = ""

            Else
                TextBoxX29.Text = DRR("详细信息")
            End If
            If DRR("客户姓名") Is DBNull.Value Then
                TextBoxX28.Text = ""
            Else
                TextBoxX28.Text = DRR("客户姓名")
            End If
            If DRR("联系电话") Is DBNull.Value Then
                TextBoxX27.Text = ""
            Else
                TextBoxX27.Text = DRR("联系电话")
            End If
            If DRR("联系手机") Is DBNull.Value Then
                TextBoxX24.Text = ""
            Else
                TextBoxX24.Text = DRR("联系手机")
            End If
            If DRR("联系地址") Is DBNull.Value Then
                TextBoxX26.Text = ""
            Else
                TextBoxX26.Text = DRR("联系地址")
            End If
            If DRR("备注说明") Is DBNull.Value Then
                TextBoxX25.Text = ""
            Else
                TextBoxX25.Text = DRR("备注说明")
            End If
            If DRR("其他需求") Is DBNull.Value Then
                TextBoxX10.Text = ""
            Else
                TextBoxX10.Text = DRR("其他需求")
            End If


            ' 需求状态 decides which price group is editable. 求租 opens the rent boxes 16/18/20, 求购
            ' opens the purchase boxes 17/19/21, 租购 opens both, and any other value locks both.
            If DRR("需求状态") = "求租" Then
                ' All six price boxes are cleared first, so a previous client's prices do not
                ' remain when this client's 求租价 is null.
                TextBoxX16.Text = ""
                TextBoxX17.Text = ""
                TextBoxX18.Text = ""
                TextBoxX19.Text = ""
                TextBoxX20.Text = ""
                TextBoxX21.Text = ""
                CheckBoxX1.Checked = True
                CheckBoxX2.Checked = False



                ' A null 求租价 leaves the price boxes blank. Their ReadOnly flags stay as the
                ' previously loaded row left them.
                If DRR("求租价") Is DBNull.Value Then

                Else

                    Dim arr
                    arr = Split(DRR("求租价"), "→")
                    ' For example, "1500→2000" puts 1500 in TextBoxX16 and 2000 in TextBoxX18. The
                    ' purchase boxes are then emptied and made read-only, and the rent boxes are
                    ' made editable.
                    TextBoxX16.Text = arr(0)
                    TextBoxX18.Text = arr(1)
                    TextBoxX20.Text = DRR("求租说明")
                    TextBoxX17.Text = ""
                    TextBoxX19.Text = ""
                    TextBoxX21.Text = ""
                    TextBoxX17.ReadOnly = True
                    TextBoxX19.ReadOnly = True
                    TextBoxX21.ReadOnly = True
                    TextBoxX16.ReadOnly = False
                    TextBoxX18.ReadOnly = False
                    TextBoxX20.ReadOnly = False

                End If

            ElseIf DRR("需求状态") = "求购" Then
                '求购
                TextBoxX16.Text = ""
                TextBoxX17.Text = ""
                TextBoxX18.Text = ""
                TextBoxX19.Text = ""
                TextBoxX20.Text = ""
                TextBoxX21.Text = ""
                CheckBoxX1.Checked = False
                CheckBoxX2.Checked = True

                ' This mirrors the 求租 branch. The purchase range and 求购说明 go to boxes 17/19/21,
                ' and rent boxes 16/18/20 are cleared and made read-only. A null 求购价 again leaves
                ' the ReadOnly flags unchanged.
                If DRR("求购价") Is DBNull.Value Then

                Else

                    Dim arr
                    arr = Split(DRR("求购价"), "→")
                    TextBoxX16.Text = ""
                    TextBoxX18.Text = ""
                    TextBoxX20.Text = ""
                    TextBoxX17.Text = arr(0)
                    TextBoxX19.Text = arr(1)
                    TextBoxX21.Text = DRR("求购说明")
                    TextBoxX17.ReadOnly = False
                    TextBoxX19.ReadOnly = False
                    TextBoxX21.ReadOnly = False
                    TextBoxX16.ReadOnly = True
                    TextBoxX18.ReadOnly = True
                    TextBoxX20.ReadOnly = True

                End If
            ElseIf DRR("需求状态") = "租购" Then
                ' Both price columns are split, and all six boxes are made editable. The boxes are
                ' not cleared first because every one of them is overwritten here.
                CheckBoxX1.Checked = True
                CheckBoxX2.Checked = True
                Dim arr
                Dim arrg
                arrg = Split(DRR("求购价"), "→")
                arr = Split(DRR("求租价"), "→")
                TextBoxX16.Text = arr(0)
                TextBoxX18.Text = arr(1)
                TextBoxX20.Text = DRR("求租说明")
                TextBoxX17.Text = arrg(0)
                TextBoxX19.Text = arrg(1)
                TextBoxX21.Text = DRR("求购说明")
                TextBoxX17.ReadOnly = False
                TextBoxX19.ReadOnly = False
                TextBoxX21.ReadOnly = False
                TextBoxX16.ReadOnly = False
                TextBoxX18.ReadOnly = False
                TextBoxX20.ReadOnly = False

            Else
                ' Only the two checkboxes are set here. This method itself does not change the
                ' price boxes' text or ReadOnly flags in this case.
                CheckBoxX1.Checked = False
                CheckBoxX2.Checked = False
            End If
        End If
        ' The connection stays open until every field has been copied, because DRR reads through
        ' it up to the last assignment.
        CNN.Close()

    End Sub
#End Region
End Class
