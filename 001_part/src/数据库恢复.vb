' Restores the configured database from a backup file the user picks, then restarts the
' application. The form has the same shape as the backup form. Connection settings are read into
' fields at creation, and the open dialog's FileOk handler fills the text box. The restore button
' runs a single parameterized RESTORE statement against master.
Imports System.Data.SqlClient
Public Class 数据库恢复
    Dim sqlserverurl As String = My.Settings.server
    Dim uid As String = My.Settings.id
    Dim pwd As String = My.Settings.pwd
    Dim database As String = My.Settings.datebase
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        TextBoxX1.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        ' Only an empty path is rejected. The file must be readable by the SQL Server process,
        ' because RESTORE FROM DISK resolves the path on the server.
        If TextBoxX1.Text = "" Then
            MessageBox.Show("请选择要保存的路径")
            Return
        End If
        Dim filename As String = TextBoxX1.Text
        ' The session switches to master first because a database cannot be restored while the
        ' session is using it. The name and path are passed as RESTORE variables.
        Dim sql As String = "use master;restore database @mydatabase from disk = @myfilename;"
        Dim sqlcon As New SqlConnection("server=" + sqlserverurl + ";UID=" + uid + ";PWD=" + pwd + "; database=" + database + "")
        Dim sqlcom As New SqlCommand(sql, sqlcon)
        sqlcom.Parameters.Add("@mydatabase", SqlDbType.Char)
        sqlcom.Parameters("@mydatabase").Value = database
        sqlcom.Parameters.Add("@myfilename", SqlDbType.Char)
        sqlcom.Parameters("@myfilename").Value = filename
        ' A restore runs as long as the database's size needs; the default 30 s would abort it.
        sqlcom.CommandTimeout = 0
        Try
            sqlcom.Connection.Open()
            sqlcom.ExecuteNonQuery()
            MessageBox.Show("数据库恢复成功，请重新启动系统")
            ' Application.Exit returns instead of ending the process at once, so Process.Start
            ' still runs and launches a new instance. It uses a relative executable name, which
            ' depends on the current working directory.
            Application.Exit()
            System.Diagnostics.Process.Start("房产中介管理系统.exe")
        Catch ex As Exception
            ' On failure the error is shown and no restart happens.
            MessageBox.Show(ex.Message, "信息提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            ' Closes the connection whatever the outcome.
            sqlcom.Connection.Close()
        End Try
    End Sub
End Class
