Public NotInheritable Class SplashScreen1
    ''' <summary>
    ''' Connection settings are read once, when the form is created, and combined into a connection
    ''' string on load.
    ''' </summary>
    Dim sqlserverurl As String = My.Settings.server
    Dim uid As String = My.Settings.id
    Dim pwd As String = My.Settings.pwd
    Dim database As String = My.Settings.datebase
    Private Sub SplashScreen1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myConnection As New System.Data.SqlClient.SqlConnection("server=" + sqlserverurl + _
                ";UID=" + uid + _
                ";PWD=" + pwd + _
                "; database=" + database + "")
        ' Open only tests the connection: Finally closes it whether or not it succeeded.
        Try
            myConnection.Open()
            ' The countdown to the login window runs only once Open has succeeded.
            Timer1.Start()
        Catch ex As Exception
            ' On failure the timer never starts, so the splash screen stays up and ButtonX1
            ' appears.
            LabelX1.Text = "<font color=#ED1C24>数据库连接错误</font>" & vbLf & "请检查数据库连接"
            ButtonX1.Visible = True
        Finally
            myConnection.Close()
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Command1 holds the tick count as text. Val treats empty or non-numeric text as 0, so the
        ' first tick shows "1".
        Command1.Text = Val(Command1.Text) + 1
        If Command1.Text = "5" Then
            LabelX1.Text = "数据库连接成功" & vbLf & "系统正在初始化请稍候"
        ElseIf Command1.Text = "13" Then
            LabelX1.Text = "数据库连接成功" & vbLf & "系统正在初始化请稍候" & vbLf & "正在进入系统"
        ElseIf Command1.Text = "18" Then
            ' At tick 18 the splash screen is hidden, not closed. The timer keeps ticking, but
            ' later counts match no branch.
            Form1.Show()
            Me.Hide()
        End If
    End Sub

    Private Sub LabelX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelX2.Click
        Shell("explorer.exe http://agency.example")
    End Sub
End Class
