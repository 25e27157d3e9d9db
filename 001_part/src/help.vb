'帮助窗口
Public Class help
    Inherits System.Windows.Forms.Form
End Class
