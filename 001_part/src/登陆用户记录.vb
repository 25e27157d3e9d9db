'当前登陆用户的信息，由登陆模块填写
Module 登陆用户记录
    ''' <summary>
    ''' Stored as 添加人员 by 新增房源 and 新建客源; 父窗体 shows it.
    ''' </summary>
    Public 真实姓名 As String
    Public 用户名 As String
    Public 用户登陆时间 As String
    Public 登陆ip As String
    '"1" 显示业主等保密信息，"0" 隐藏
    Public 保密信息 As String
End Module
