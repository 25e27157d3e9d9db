<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 添加用户
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RibbonControl1 = New DevComponents.DotNetBar.RibbonControl()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.CheckBoxX111 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX112 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX113 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX119 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX121 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX118 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX116 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX117 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX115 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX128 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX125 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX114 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CheckBoxX127 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.CaptionVisible = True
        Me.RibbonControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonControl1.KeyTipsFont = New System.Drawing.Font("Tahoma", 7.0!)
        Me.RibbonControl1.Location = New System.Drawing.Point(4, 1)
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.RibbonControl1.Size = New System.Drawing.Size(635, 489)
        Me.RibbonControl1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonControl1.TabGroupHeight = 14
        Me.RibbonControl1.TabIndex = 0
        Me.RibbonControl1.Text = "RibbonControl1"
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(16, 42)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(60, 23)
        Me.LabelX1.TabIndex = 1
        Me.LabelX1.Text = "用户名"
        '
        'LabelX2
        '
        Me.LabelX2.Location = New System.Drawing.Point(16, 71)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(60, 23)
        Me.LabelX2.TabIndex = 1
        Me.LabelX2.Text = "密码"
        '
        'LabelX4
        '
        Me.LabelX4.Location = New System.Drawing.Point(16, 129)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(61, 23)
        Me.LabelX4.TabIndex = 1
        Me.LabelX4.Text = "权限"
        '
        'CheckBoxX111
        '
        Me.CheckBoxX111.Location = New System.Drawing.Point(82, 129)
        Me.CheckBoxX111.Name = "CheckBoxX111"
        Me.CheckBoxX111.Size = New System.Drawing.Size(126, 23)
        Me.CheckBoxX111.TabIndex = 1
        Me.CheckBoxX111.Text = "是否查看保密信息"
        '
        'CheckBoxX112
        '
        Me.CheckBoxX112.Location = New System.Drawing.Point(82, 158)
        Me.CheckBoxX112.Name = "CheckBoxX112"
        Me.CheckBoxX112.Size = New System.Drawing.Size(75, 23)
        Me.CheckBoxX112.TabIndex = 1
        Me.CheckBoxX112.Text = "新增房源"
        '
        'CheckBoxX113
        '
        Me.CheckBoxX113.Location = New System.Drawing.Point(163, 158)
        Me.CheckBoxX113.Name = "CheckBoxX113"
        Me.CheckBoxX113.Size = New System.Drawing.Size(75, 23)
        Me.CheckBoxX113.TabIndex = 1
        Me.CheckBoxX113.Text = "编辑房源"
        '
        'CheckBoxX119
        '
        Me.CheckBoxX119.Location = New System.Drawing.Point(82, 216)
        Me.CheckBoxX119.Name = "CheckBoxX119"
        Me.CheckBoxX119.Size = New System.Drawing.Size(75, 23)
        Me.CheckBoxX119.TabIndex = 1
        Me.CheckBoxX119.Text = "楼盘成交"
        '
        'CheckBoxX121
        '
        Me.CheckBoxX121.Location = New System.Drawing.Point(82, 245)
        Me.CheckBoxX121.Name = "CheckBoxX121"
        Me.CheckBoxX121.Size = New System.Drawing.Size(75, 23)
        Me.CheckBoxX121.TabIndex = 2
        Me.CheckBoxX121.Text = "添加进度"
        '
        'CheckBoxX118
        '
        Me.CheckBoxX118.Location = New System.Drawing.Point(244, 187)
        Me.CheckBoxX118.Name = "CheckBoxX118"
        Me.CheckBoxX118.Size = New System.Drawing.Size(75, 23)
        Me.CheckBoxX118.TabIndex = 3
        Me.CheckBoxX118.Text = "客源查询"
        '
        'CheckBoxX116
        '
        Me.CheckBoxX116.Location = New System.Drawing.Point(82, 187)
        Me.CheckBoxX116.Name = "CheckBoxX116"
        Me.CheckBoxX116.Size = New System.Drawing.Size(75, 23)
        Me.CheckBoxX116.TabIndex = 4
        Me.CheckBoxX116.Text = "新增客源"
        '
        'CheckBoxX117
        '
        Me.CheckBoxX117.Location = New System.Drawing.Point(163, 187)
        Me.CheckBoxX117.Name = "CheckBoxX117"
        Me.CheckBoxX117.Size = New System.Drawing.Size(75, 23)
        Me.CheckBoxX117.TabIndex = 7
        Me.CheckBoxX117.Text = "编辑客源"
        '
        'CheckBoxX115
        '
        Me.CheckBoxX115.Location = New System.Drawing.Point(365, 158)
        Me.CheckBoxX115.Name = "CheckBoxX115"
        Me.CheckBoxX115.Size = New System.Drawing.Size(101, 23)
        Me.CheckBoxX115.TabIndex = 8
        Me.CheckBoxX115.Text = "查看成交楼盘"
        '
        'CheckBoxX128
        '
        Me.CheckBoxX128.Location = New System.Drawing.Point(286, 274)
        Me.CheckBoxX128.Name = "CheckBoxX128"
        Me.CheckBoxX128.Size = New System.Drawing.Size(101, 23)
        Me.CheckBoxX128.TabIndex = 10
        Me.CheckBoxX128.Text = "备份恢复数据"
        '
        'CheckBoxX125
        '
        Me.CheckBoxX125.Location = New System.Drawing.Point(82, 274)
        Me.CheckBoxX125.Name = "CheckBoxX125"
        Me.CheckBoxX125.Size = New System.Drawing.Size(75, 23)
        Me.CheckBoxX125.TabIndex = 12
        Me.CheckBoxX125.Text = "参数设定"
        '
        'CheckBoxX114
        '
        Me.CheckBoxX114.Location = New System.Drawing.Point(244, 158)
        Me.CheckBoxX114.Name = "CheckBoxX114"
        Me.CheckBoxX114.Size = New System.Drawing.Size(75, 23)
        Me.CheckBoxX114.TabIndex = 13
        Me.CheckBoxX114.Text = "房源查询"
        '
        'CheckBoxX127
        '
        Me.CheckBoxX127.Location = New System.Drawing.Point(163, 274)
        Me.CheckBoxX127.Name = "CheckBoxX127"
        Me.CheckBoxX127.Size = New System.Drawing.Size(117, 23)
        Me.CheckBoxX127.TabIndex = 1
        Me.CheckBoxX127.Text = "新增／管理用户"
        '
        'LabelX5
        '
        Me.LabelX5.Location = New System.Drawing.Point(16, 100)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(60, 23)
        Me.LabelX5.TabIndex = 1
        Me.LabelX5.Text = "真实姓名"
        '
        'TextBoxX1
        '
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Location = New System.Drawing.Point(82, 102)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX1.TabIndex = 1
        '
        'TextBoxX2
        '
        Me.TextBoxX2.Border.Class = "TextBoxBorder"
        Me.TextBoxX2.Location = New System.Drawing.Point(82, 69)
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxX2.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX2.TabIndex = 1
        '
        'TextBoxX3
        '
        Me.TextBoxX3.Border.Class = "TextBoxBorder"
        Me.TextBoxX3.Location = New System.Drawing.Point(82, 42)
        Me.TextBoxX3.Name = "TextBoxX3"
        Me.TextBoxX3.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX3.TabIndex = 1
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.HoverImage = My.Resources.Resources.user_add
        Me.ButtonX1.Image = My.Resources.Resources.user
        Me.ButtonX1.Location = New System.Drawing.Point(82, 303)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(2)
        Me.ButtonX1.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.AltS)
        Me.ButtonX1.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX1.TabIndex = 1
        Me.ButtonX1.Text = "保存"
        '
        '添加用户
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(643, 492)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.TextBoxX3)
        Me.Controls.Add(Me.TextBoxX2)
        Me.Controls.Add(Me.TextBoxX1)
        Me.Controls.Add(Me.LabelX5)
        Me.Controls.Add(Me.CheckBoxX127)
        Me.Controls.Add(Me.CheckBoxX128)
        Me.Controls.Add(Me.CheckBoxX125)
        Me.Controls.Add(Me.CheckBoxX114)
        Me.Controls.Add(Me.CheckBoxX116)
        Me.Controls.Add(Me.CheckBoxX113)
        Me.Controls.Add(Me.CheckBoxX112)
        Me.Controls.Add(Me.CheckBoxX117)
        Me.Controls.Add(Me.CheckBoxX121)
        Me.Controls.Add(Me.CheckBoxX115)
        Me.Controls.Add(Me.CheckBoxX111)
        Me.Controls.Add(Me.CheckBoxX118)
        Me.Controls.Add(Me.CheckBoxX119)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "添加用户"
        Me.Text = "添加用户"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibbonControl1 As DevComponents.DotNetBar.RibbonControl
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CheckBoxX111 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX112 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX113 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX119 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX121 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX118 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX116 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX117 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX115 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX128 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX125 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX114 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX127 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
End Class
