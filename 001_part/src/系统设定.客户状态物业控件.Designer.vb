<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 系统设定
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ListViewEx8 As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents 客户状态 As DevComponents.DotNetBar.Command
    Friend WithEvents TabControlPanel9 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem9 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel10 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem10 As DevComponents.DotNetBar.TabItem
    Friend WithEvents GroupPanel17 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TextBoxX25 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX26 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX13 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX14 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel18 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TextBoxX27 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX15 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ListViewEx9 As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents 物业类别 As DevComponents.DotNetBar.Command
    Friend WithEvents GroupPanel19 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TextBoxX28 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX29 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX16 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX17 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel20 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents TextBoxX30 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX18 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX30 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ListViewEx10 As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents 物业用途 As DevComponents.DotNetBar.Command

    ''' <summary>
    ''' These four fields are instance initializers, so they read My.Settings once, each time a form
    ''' is created, before the constructor body runs. A settings change saved later is not seen by a
    ''' window that is already open; it has to be reopened.
    ''' </summary>
    Dim sqlserverurl = My.Settings.server
    Dim uid = My.Settings.id
    Dim pwd = My.Settings.pwd
    ''' <summary>
    ''' The setting is read by the name datebase. Renaming it in the settings designer without
    ''' changing this line breaks the build, because My.Settings members are generated from those
    ''' names.
    ''' </summary>
    Dim database = My.Settings.datebase

    ''' <summary>
    ''' InitializeComponent has to run before anything else touches the controls. Until then every
    ''' WithEvents field below is Nothing, and no Handles clause is wired to it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, the call comes from the finalizer, and other managed objects
        ' may already have been finalized, so only the True path touches components. The container
        ' stays Nothing when the designer put no component into it, which is why it is checked.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call has to run on both paths. The base form releases the window handle and the
        ' child controls there, and skipping it leaks them.
        MyBase.Dispose(disposing)
    End Sub
End Class
