' Declares a class importing DotNetBar, holding one empty button-click handler.
Imports DevComponents.DotNetBar

Public Class 试用KEY

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
End Class
