' Backs up the configured SQL Server database to a file the user picks. The four fields read the
' connection settings once, when the form is created. The save dialog's FileOk handler copies the
' chosen path into the text box, and the backup button reads the path from that box, so a typed
' path works too. The backup runs as one parameterized BACKUP statement after switching to master.
Imports System.Data.SqlClient
Public Class 数据库备份
    Dim sqlserverurl As String = My.Settings.server
    Dim uid As String = My.Settings.id
    Dim pwd As String = My.Settings.pwd
    Dim database As String = My.Settings.datebase

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        SaveFileDialog1.ShowDialog()
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        ' Only an empty path is rejected here. BACKUP TO DISK resolves the path on the SQL Server
        ' machine, so any bad path shows up as the server's error message in the catch.
        If TextBoxX1.Text = "" Then
            MessageBox.Show("情选择要保存的路径")
            Return
        End If
        Dim filename As String = TextBoxX1.Text
        ' BACKUP accepts variables for both the database name and the target file, which lets both
        ' values come in as parameters.
        Dim sql As String = "use master;backup database @mydatabase to disk = @myfilename;"
        Dim sqlcon As New SqlConnection("server=" + sqlserverurl + ";UID=" + uid + ";PWD=" + pwd + "; database=" + database + "")
        Dim sqlcom As New SqlCommand(sql, sqlcon)
        sqlcom.Parameters.Add("@mydatabase", SqlDbType.Char)
        sqlcom.Parameters("@mydatabase").Value = database
        sqlcom.Parameters.Add("@myfilename", SqlDbType.Char)
        sqlcom.Parameters("@myfilename").Value = filename
        ' A backup runs as long as the database's size needs; the default 30 s would abort it.
        sqlcom.CommandTimeout = 0
        Try
            sqlcom.Connection.Open()
            sqlcom.ExecuteNonQuery()
            MessageBox.Show("成功备份")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Finally closes the connection whether the backup succeeded or threw.
            sqlcon.Close()
        End Try
    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        TextBoxX1.Text = SaveFileDialog1.FileName
    End Sub
End Class
