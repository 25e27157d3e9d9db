' Fills five detail-view lists on the settings form, each from one lookup table: sources,
' statuses, districts, property types and decoration grades. Every loader runs the same steps. It
' clears its list's items and columns, then reads the whole table into a DataSet over a connection
' built from sqlserverurl, uid, pwd and database. It closes the connection, adds an ID column and
' a title column, and adds one row per record. Any loader can be called again to refresh its list,
' since it clears before it rebuilds. The loaders share nothing with one another beyond those
' connection values.
Imports System.Data.SqlClient

Partial Public Class 系统设定
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    Sub 加载来源列表()
        ListViewEx1.Items.Clear()

        ' Columns are cleared as well as items, so a second call rebuilds the two headers instead
        ' of appending two more.
        ListViewEx1.Columns.Clear()

        ' The connection string is put together from values held outside the method, so all five
        ' loaders query the same database with the same login.
        Dim conn As SqlConnection = New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")

        conn.Open()

        Dim adaptor As SqlDataAdapter
        Dim cmd As SqlCommand

        Dim ds1 As DataSet = New DataSet()

        cmd = New SqlCommand("select * from HOUSE_FROM", conn)

        adaptor = New SqlDataAdapter(cmd)

        ' Fill puts the result into one new table, read below as Tables(0); an empty table gives a
        ' list with headers and no rows.
        adaptor.Fill(ds1)

        ' Closing here, before the list is built, holds the connection only for the query, since
        ' the rows now live in ds1.
        conn.Close()

        ' The ID column is only 10 pixels wide, so the key stays mostly hidden while the title
        ' column shows the readable text.
        ListViewEx1.Columns.Add("ID", 10, HorizontalAlignment.Center)

        ListViewEx1.Columns.Add("来源列表", 100, HorizontalAlignment.Center)

        ListViewEx1.View = View.Details

        ListViewEx1.GridLines = True

        ' Index 0 takes the key and index 1 the title, matching the column order added above; the
        ' same array is refilled for every row.
        Dim arraystring(2) As String

        Dim dr As DataRow

        Dim lvi As ListViewItem

        For Each dr In ds1.Tables(0).Rows

            arraystring(1) = dr("FORMTITEL").ToString

            arraystring(0) = dr("FORMID").ToString

            ' The item is built from the array's current values before the next pass overwrites
            ' them; the 0 is the image index.
            lvi = New ListViewItem(arraystring, 0)

            ListViewEx1.Items.Add(lvi)

        Next

    End Sub

    ''' <summary>
    ''' This follows the same load pattern as 加载来源列表, for statuses from HOUSE_zt. The header text is
    ''' 来源列表 here as well.
    ''' </summary>
    Sub 加载状态列表()
        ' Clearing items and columns first lets repeat calls refresh the status list rather than
        ' duplicate it.
        ListViewEx2.Items.Clear()

        ListViewEx2.Columns.Clear()

        Dim conn As SqlConnection = New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")

        conn.Open()

        Dim adaptor As SqlDataAdapter
        Dim cmd As SqlCommand

        Dim ds1 As DataSet = New DataSet()

        cmd = New SqlCommand("select * from [HOUSE_zt]", conn)

        adaptor = New SqlDataAdapter(cmd)

        adaptor.Fill(ds1)

        conn.Close()

        ListViewEx2.Columns.Add("ID", 10, HorizontalAlignment.Center)

        ListViewEx2.Columns.Add("来源列表", 100, HorizontalAlignment.Center)

        ListViewEx2.View = View.Details

        ListViewEx2.GridLines = True

        Dim arraystring(2) As String

        Dim dr As DataRow

        Dim lvi As ListViewItem

        For Each dr In ds1.Tables(0).Rows

            ' zt_title feeds the title column and zt_id the ID column, in the same way FORMTITEL
            ' and FORMID do for sources.
            arraystring(1) = dr("zt_title").ToString

            arraystring(0) = dr("zt_id").ToString

            lvi = New ListViewItem(arraystring, 0)

            ListViewEx2.Items.Add(lvi)

        Next
    End Sub

    ''' <summary>
    ''' This follows the same load pattern as 加载来源列表, for districts from HOUSE_qy.
    ''' </summary>
    Sub 加载区域列表()
        ListViewEx3.Items.Clear()

        ListViewEx3.Columns.Clear()

        Dim conn As SqlConnection = New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")

        conn.Open()

        Dim adaptor As SqlDataAdapter
        Dim cmd As SqlCommand

        Dim ds1 As DataSet = New DataSet()

        cmd = New SqlCommand("select * from [HOUSE_qy]", conn)

        adaptor = New SqlDataAdapter(cmd)

        adaptor.Fill(ds1)

        conn.Close()

        ListViewEx3.Columns.Add("ID", 10, HorizontalAlignment.Center)

        ListViewEx3.Columns.Add("来源列表", 100, HorizontalAlignment.Center)

        ListViewEx3.View = View.Details

        ListViewEx3.GridLines = True

        Dim arraystring(2) As String

        Dim dr As DataRow

        Dim lvi As ListViewItem

        For Each dr In ds1.Tables(0).Rows

            ' District rows map qy_title to the visible column and qy_id to the narrow key column.
            arraystring(1) = dr("qy_title").ToString

            arraystring(0) = dr("qy_id").ToString

            lvi = New ListViewItem(arraystring, 0)

            ListViewEx3.Items.Add(lvi)

        Next
    End Sub

    ''' <summary>
    ''' This follows the same load pattern as 加载来源列表, for property types from HOUSE_lx, with house_id as
    ''' the key.
    ''' </summary>
    Sub 加载类型列表()
        ListViewEx4.Items.Clear()

        ListViewEx4.Columns.Clear()

        Dim conn As SqlConnection = New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")

        conn.Open()

        Dim ds1 As DataSet = New DataSet()

        Dim cmd As SqlCommand = New SqlCommand("select * from [HOUSE_lx]", conn)

        Dim adaptor As SqlDataAdapter = New SqlDataAdapter(cmd)

        adaptor.Fill(ds1)

        conn.Close()

        ListViewEx4.Columns.Add("ID", 10, HorizontalAlignment.Center)

        ListViewEx4.Columns.Add("来源列表", 100, HorizontalAlignment.Center)

        ListViewEx4.View = View.Details

        ListViewEx4.GridLines = True

        Dim arraystring(2) As String

        Dim dr As DataRow

        Dim lvi As ListViewItem

        For Each dr In ds1.Tables(0).Rows

            ' The display text comes from house_lxt rather than a *_title column as in the other
            ' tables.
            arraystring(1) = dr("house_lxt").ToString

            arraystring(0) = dr("house_id").ToString

            lvi = New ListViewItem(arraystring, 0)

            ListViewEx4.Items.Add(lvi)

        Next
    End Sub

    ''' <summary>
    ''' This follows the same load pattern as 加载来源列表, for decoration grades from HOUSE_zx.
    ''' </summary>
    Sub 加载装修列表()
        ListViewEx5.Items.Clear()

        ListViewEx5.Columns.Clear()

        Dim conn As SqlConnection = New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")

        conn.Open()

        Dim ds1 As DataSet = New DataSet()

        Dim cmd As SqlCommand = New SqlCommand("select * from [HOUSE_zx]", conn)

        Dim adaptor As SqlDataAdapter = New SqlDataAdapter(cmd)

        adaptor.Fill(ds1)

        conn.Close()

        ListViewEx5.Columns.Add("ID", 10, HorizontalAlignment.Center)

        ListViewEx5.Columns.Add("来源列表", 100, HorizontalAlignment.Center)

        ListViewEx5.View = View.Details

        ListViewEx5.GridLines = True

        Dim arraystring(2) As String

        Dim dr As DataRow

        Dim lvi As ListViewItem

        For Each dr In ds1.Tables(0).Rows

            ' Each HOUSE_zx row becomes one item, with zx_id in the first column and zx_title in
            ' the second.
            arraystring(1) = dr("zx_title").ToString

            arraystring(0) = dr("zx_id").ToString

            lvi = New ListViewItem(arraystring, 0)

            ListViewEx5.Items.Add(lvi)

        Next
    End Sub

End Class
