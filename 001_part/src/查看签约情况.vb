''' <summary>
''' Its only behavior is closing this window when ButtonX1 is clicked.
''' </summary>
Public Class 查看签约情况

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Me.Close()
    End Sub

End Class
