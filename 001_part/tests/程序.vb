Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Threading

'测试辅助：像用户那样启动程序（SplashScreen1 → Form1），在程序的界面线程上执行测试步骤，
'并应答程序弹出的消息框（记下其文字，按 回答 选择按钮）。
Friend Module 程序
    ''' <summary>
    ''' The splash screen form, used as the target of Invoke and BeginInvoke so that test steps run
    ''' on the program's UI thread. It is Nothing until 启动 has finished, and that is also how 启动
    ''' knows not to start the program a second time.
    ''' </summary>
    Private 界面 As Form
    ''' <summary>
    ''' Texts of the message boxes that 应答消息框 has answered. The list also serves as the lock object,
    ''' both for startup and for clearing between steps.
    ''' </summary>
    Public ReadOnly 消息 As New List(Of String)
    ''' <summary>
    ''' The result that 应答消息框 tries to choose. A test that sets it to No has to set it back to Yes,
    ''' or later message boxes will be declined too.
    ''' </summary>
    Public 回答 As DialogResult = DialogResult.Yes

    '程序的默认窗体实例（My.Forms），只能在界面线程上使用
    Public ReadOnly Property 窗体 As 房产中介管理系统.My.MyProject.MyForms
        Get
            Return 房产中介管理系统.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs only once. It starts the program and waits for the splash screen to get a handle. It
    ''' then waits up to 20 seconds for the splash to hide, and finally installs the message box
    ''' timer through 执行. That 执行 call comes back into 启动, which works because 界面 is already set and
    ''' SyncLock can be re-entered by the same thread.
    ''' </summary>
    Public Sub 启动()
        SyncLock 消息
            If 界面 IsNot Nothing Then Return
            ' Calls the program's own entry point with empty arguments on an STA thread. The
            ' thread is a background thread, so it does not keep the test process alive.
            Dim 线程 As New Thread(Sub() GetType(房产中介管理系统.SplashScreen1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}}))
            线程.SetApartmentState(ApartmentState.STA)
            线程.IsBackground = True
            线程.Start()
            等待(Function() Application.OpenForms.OfType(Of 房产中介管理系统.SplashScreen1).Any(Function(f) f.IsHandleCreated AndAlso Not f.IsDisposed))
            界面 = Application.OpenForms.OfType(Of 房产中介管理系统.SplashScreen1).First(Function(f) Not f.IsDisposed)
            '等启动画面打开登陆窗口并隐藏自己
            等待(Function() 取值(Function() Not 界面.Visible), 20)
            执行(Sub()
                   ' The timer is created on the UI thread, so Tick runs there. It keeps ticking
                   ' inside a modal message loop, which is how a message box that blocks a step in
                   ' 执行 gets answered and closed.
                   Dim 计时 As New System.Windows.Forms.Timer With {.Interval = 50}
                   AddHandler 计时.Tick, AddressOf 应答消息框
                   计时.Start()
               End Sub)
        End SyncLock
    End Sub

    '在界面线程上执行；窗体打开的模态对话框由 应答消息框 关闭
    Public Sub 执行(动作 As Action)
        启动()
        界面.Invoke(动作)
    End Sub

    '在界面线程上开始一步而不等它结束，用于打开模态窗口的一步
    Public Sub 开始(动作 As Action)
        启动()
        界面.BeginInvoke(动作)
    End Sub

    ''' <summary>
    ''' Invoke waits until the function has finished, so 结果 is already assigned when it is returned.
    ''' </summary>
    Public Function 取值(Of T)(函数 As Func(Of T)) As T
        Dim 结果 As T
        执行(Sub() 结果 = 函数())
        Return 结果
    End Function

    ''' <summary>
    ''' Polls on the calling thread every 50 ms and throws TimeoutException after 秒 seconds. A
    ''' condition that reads controls must wrap itself in 取值.
    ''' </summary>
    Public Sub 等待(条件 As Func(Of Boolean), Optional 秒 As Integer = 10)
        Dim 截止 = Now.AddSeconds(秒)
        Do Until 条件()
            If Now > 截止 Then Throw New TimeoutException()
            Thread.Sleep(50)
        Loop
    End Sub

    '执行一步并返回其间弹出的消息
    Public Function 消息于(动作 As Action) As String
        ' Messages collected during the synchronous step are joined with "|", for example
        ' "请确认是否删除该行信息？|删除成功". If no box appeared, the result is an empty string.
        SyncLock 消息
            消息.Clear()
        End SyncLock
        执行(动作)
        Return String.Join("|", 消息)
    End Function

    '在登陆窗口填写用户名和密码后按回车（窗体的 AcceptButton），返回弹出的消息
    Public Function 登陆(用户 As String, 密码 As String) As String
        Return 消息于(Sub()
                       窗体.Form1.TextBoxX1.Text = 用户
                       窗体.Form1.TextBoxX2.Text = 密码
                       CType(窗体.Form1.AcceptButton, IButtonControl).PerformClick()
                   End Sub)
    End Function

    Public Sub 超级用户登陆()
        登陆("#*123@", "#*123@")
    End Sub

    '点击主窗口侧栏的按钮，返回它打开的 MDI 子窗口
    Public Function 打开(按钮 As String) As Form
        ' Snapshots the MDI children before the click and returns the one that is new. Single
        ' throws if the button opened no new window or more than one.
        Return 取值(Function()
                      Dim 原有 = 窗体.父窗体.MdiChildren
                      点击(窗体.父窗体, 按钮)
                      Return 窗体.父窗体.MdiChildren.Except(原有).Single()
                  End Function)
    End Function

    ''' <summary>
    ''' Each tick works on a copy of the open forms, because clicking a button closes a form and
    ''' changes the collection. It recognises message boxes by their type name and reads their
    ''' private text and button fields by reflection. It clicks the button whose DialogResult or
    ''' text matches 回答, or otherwise the first one. With 回答 = No, a Yes/No box gets No, while an
    ''' OK-only box still gets OK.
    ''' </summary>
    Private Sub 应答消息框(sender As Object, e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form)().ToArray()
            If f.GetType().Name <> "MessageBoxForm" OrElse Not f.Visible Then Continue For
            Dim 字段 = Function(名称 As String) f.GetType().GetField(名称, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
            SyncLock 消息
                消息.Add(字段("msgbox_text"))
            End SyncLock
            Dim 按钮 = CType(字段("buttons"), Button()).Where(Function(b) b IsNot Nothing).ToArray()
            Dim 选 = If(按钮.FirstOrDefault(Function(b) b.DialogResult = 回答 OrElse b.Text = 回答.ToString()), 按钮(0))
            选.PerformClick()
        Next
    End Sub

    '点击窗体上文字为 文字 的按钮（ButtonX 或侧栏、状态栏上的 ButtonItem）
    Public Sub 点击(容器 As Control, 文字 As String)
        找控件(Of Button)(容器, Function(b) b.Text = 文字).PerformClick()
    End Sub

    '像用户点击那样点表格中 列（序号或列名）的值为 值 的那一行：设为当前格并引发 CellClick
    Public Sub 点行(表 As DataGridView, 列 As Object, 值 As String)
        ' 列 is passed straight to the Cells indexer, so it can be an index or a column name. First
        ' throws if no row matches.
        Dim 行 = 表.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(列).Value.ToString() = 值)
        表.CurrentCell = 行.Cells(列)
        ' CellClick cannot be raised publicly, so the protected OnCellClick is invoked.
        ' CurrentCell is set first so that handlers which read the current row see the clicked
        ' one.
        GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(表, {New DataGridViewCellEventArgs(表.CurrentCell.ColumnIndex, 行.Index)})
    End Sub

    '像鼠标单击那样单击控件（复选框、列表没有 PerformClick）
    Public Sub 单击(c As Control)
        ' Only handlers attached to Click run. Handlers on other events, such as
        ' SelectedIndexChanged, are not triggered this way.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Depth-first search in Controls order, testing each child before descending into it. It
    ''' returns Nothing when nothing matches, and that shows up as an exception in 点击.
    ''' </summary>
    Public Function 找控件(Of T As Control)(容器 As Control, 条件 As Func(Of T, Boolean)) As T
        For Each c As Control In 容器.Controls
            If TypeOf c Is T AndAlso 条件(CType(c, T)) Then Return CType(c, T)
            Dim 子 = 找控件(Of T)(c, 条件)
            If 子 IsNot Nothing Then Return 子
        Next
        Return Nothing
    End Function

    '程序开着没关的数据库连接数：清空连接池后仍与 SQL Server（端口 1433 = 0599）连通（01）的 TCP 连接。
    '作起点时（回收）先让连接池收回已无人引用的连接，免得之前漏关的连接在测试中途被收回。
    '在界面线程上数，主窗口的计时器这时不会正开着连接
    Public Function 开着的连接数(Optional 回收 As Boolean = False) As Integer
        Return 取值(Function()
                      If 回收 Then GC.Collect() : GC.WaitForPendingFinalizers()
                      ' Clearing the pools closes idle pooled connections, so the count that
                      ' follows includes only connections that code still holds open.
                      SqlConnection.ClearAllPools()
                      Dim 列 = Function(l As String) l.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
                      ' Skips the header row. In each whitespace-split line, field 2 is the remote
                      ' address and field 3 is the state.
                      Return IO.File.ReadAllLines("/proc/net/tcp").Skip(1).Count(Function(l) 列(l)(2).EndsWith(":0599") AndAlso 列(l)(3) = "01")
                  End Function)
    End Function

    '直接读写数据库，用于准备和核对测试数据
    Public Function 查询(sql As String, ParamArray 值() As Object) As DataTable
        ' Uses the program's own settings, so the test reads and writes the same database as the
        ' forms.
        Using 连接 As New SqlConnection("server=" & 房产中介管理系统.My.Settings.server & ";UID=" & 房产中介管理系统.My.Settings.id & ";PWD=" & 房产中介管理系统.My.Settings.pwd & "; database=" & 房产中介管理系统.My.Settings.datebase)
            Dim 命令 As New SqlCommand(sql, 连接)
            ' Values are bound as @p0, @p1 and so on in argument order, so the SQL must use those
            ' names.
            For i = 0 To 值.Length - 1
                命令.Parameters.AddWithValue("@p" & i, 值(i))
            Next
            Dim 表 As New DataTable
            连接.Open()
            表.Load(命令.ExecuteReader())
            Return 表
        End Using
    End Function
End Module
