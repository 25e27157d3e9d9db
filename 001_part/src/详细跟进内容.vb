' Writes a follow-up record's status and time back to the house_khgj table when OK is clicked. The
' status comes from two check boxes, the time from a text field and the row id from Command1's
' text, all sent as query parameters over a connection built from application settings.
Imports System.Data.SqlClient
Public Class 详细跟进内容
    ''' <summary>
    ''' These four settings are read once, when the form is created, and are joined into the
    ''' connection string below.
    ''' </summary>
    Dim sqlserverurl = My.Settings.server
    Dim uid = My.Settings.id
    Dim pwd = My.Settings.pwd
    Dim database = My.Settings.datebase
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim 跟进状态 As String
        ' If both boxes are checked, CheckBoxX1 wins, because it is tested first.
        If CheckBoxX1.Checked = True Then
            跟进状态 = "已处理"
        ElseIf CheckBoxX2.Checked = True Then
            跟进状态 = "跟进中"
        End If
        Dim str As String
        str = "update house_khgj " & _
            "set " & _
               "跟进状态=@跟进状态" & _
               ",跟进时间=@跟进时间" & _
               " where id=@id"

        Dim sqlconnection As SqlConnection = New SqlConnection("server=" & sqlserverurl & ";UID=" & uid & ";PWD=" & pwd & "; database=" & database & "")

        Dim sqlcmd As SqlCommand = New SqlCommand(str, sqlconnection)
        ' When neither status button is checked, 跟进状态 stays Nothing and an empty status is written.
        sqlcmd.Parameters.AddWithValue("@跟进状态", If(跟进状态, ""))
        ' The time is sent as text, so SQL Server must convert it to the column's type.
        sqlcmd.Parameters.AddWithValue("@跟进时间", 跟进时间.Text.ToString)
        sqlcmd.Parameters.AddWithValue("@id", If(Command1.Text, ""))
        Try
            sqlcmd.Connection.Open()
            sqlcmd.ExecuteNonQuery()
            ' The row count is not checked, so this appears even when no row matched.
            MessageBox.Show("操作成功", "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "警告", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            ' Runs whether the open, the update or neither failed, so the connection is always
            ' closed.
            sqlconnection.Close()
        End Try
    End Sub

End Class
