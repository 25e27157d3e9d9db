'锁定系统：输入登陆时的密码才能解除锁定
Public Class 锁定系统
    ''' <summary>
    ''' Set only by a correct password just before Close and cleared by every FormClosing, so each
    ''' later close attempt needs a fresh unlock.
    ''' </summary>
    Dim 已解锁 As Boolean

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        If TextBoxX1.Text = "" Then
            MessageBox.Show("请填写密码", "警告")
        ElseIf 索唐加密.mySHA(TextBoxX1.Text) = 索唐加密.mySHA(Form1.TextBoxX2.Text) Then
            已解锁 = True
            Me.Close()
        Else
            MessageBox.Show("密码错误，系统仍处于锁定状态", "警告")
        End If
        TextBoxX1.Text = ""
    End Sub

    ''' <summary>
    ''' Cancels only user-initiated closes; closes for any other CloseReason, such as application
    ''' exit, go through.
    ''' </summary>
    Private Sub 锁定系统_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '未解锁时不能关闭
        e.Cancel = Not 已解锁 And e.CloseReason = CloseReason.UserClosing
        已解锁 = False
    End Sub
End Class
