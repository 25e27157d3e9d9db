<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 管理用户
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(管理用户))
        Me.RibbonControl1 = New DevComponents.DotNetBar.RibbonControl
        Me.ListViewEx1 = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TabControl1 = New DevComponents.DotNetBar.TabControl
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.TextBoxX3 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel
        Me.CheckBoxX127 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX128 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX125 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX114 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX116 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX113 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX112 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX120 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX117 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX121 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX115 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX111 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX118 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX119 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.TabItem2 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabControlPanel1.SuspendLayout()
        Me.TabControlPanel2.SuspendLayout()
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
        Me.RibbonControl1.Size = New System.Drawing.Size(522, 497)
        Me.RibbonControl1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonControl1.TabGroupHeight = 14
        Me.RibbonControl1.TabIndex = 0
        Me.RibbonControl1.Text = "RibbonControl1"
        '
        'ListViewEx1
        '
        Me.ListViewEx1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListViewEx1.Border.Class = "ListViewBorder"
        Me.ListViewEx1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListViewEx1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.ListViewEx1.LargeImageList = Me.ImageList1
        Me.ListViewEx1.Location = New System.Drawing.Point(7, 33)
        Me.ListViewEx1.Name = "ListViewEx1"
        Me.ListViewEx1.Size = New System.Drawing.Size(507, 181)
        Me.ListViewEx1.SmallImageList = Me.ImageList1
        Me.ListViewEx1.TabIndex = 1
        Me.ListViewEx1.UseCompatibleStateImageBehavior = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "user_female.png")
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TabControl1.CanReorderTabs = True
        Me.TabControl1.Controls.Add(Me.TabControlPanel2)
        Me.TabControl1.Controls.Add(Me.TabControlPanel1)
        Me.TabControl1.Location = New System.Drawing.Point(7, 220)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabControl1.SelectedTabIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(507, 197)
        Me.TabControl1.Style = DevComponents.DotNetBar.eTabStripStyle.Office2007Dock
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabControl1.Tabs.Add(Me.TabItem1)
        Me.TabControl1.Tabs.Add(Me.TabItem2)
        Me.TabControl1.Text = "TabControl1"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControlPanel1.Controls.Add(Me.LabelX1)
        Me.TabControlPanel1.Controls.Add(Me.TextBoxX3)
        Me.TabControlPanel1.Controls.Add(Me.TextBoxX2)
        Me.TabControlPanel1.Controls.Add(Me.TextBoxX1)
        Me.TabControlPanel1.Controls.Add(Me.LabelX5)
        Me.TabControlPanel1.Controls.Add(Me.LabelX2)
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 23)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(507, 174)
        Me.TabControlPanel1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel1.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel1.Style.GradientAngle = 90
        Me.TabControlPanel1.TabIndex = 1
        Me.TabControlPanel1.TabItem = Me.TabItem1
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        Me.LabelX1.Location = New System.Drawing.Point(9, 4)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(60, 23)
        Me.LabelX1.TabIndex = 5
        Me.LabelX1.Text = "用户名"
        '
        'TextBoxX3
        '
        Me.TextBoxX3.Border.Class = "TextBoxBorder"
        Me.TextBoxX3.Location = New System.Drawing.Point(75, 4)
        Me.TextBoxX3.Name = "TextBoxX3"
        Me.TextBoxX3.ReadOnly = True
        Me.TextBoxX3.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX3.TabIndex = 6
        '
        'TextBoxX2
        '
        Me.TextBoxX2.Border.Class = "TextBoxBorder"
        Me.TextBoxX2.Location = New System.Drawing.Point(75, 31)
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxX2.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX2.TabIndex = 7
        Me.TextBoxX2.WatermarkText = "密码加密不显示"
        '
        'TextBoxX1
        '
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Location = New System.Drawing.Point(75, 64)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX1.TabIndex = 2
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        Me.LabelX5.Location = New System.Drawing.Point(9, 62)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(60, 23)
        Me.LabelX5.TabIndex = 3
        Me.LabelX5.Text = "真实姓名"
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        Me.LabelX2.Location = New System.Drawing.Point(9, 33)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(60, 23)
        Me.LabelX2.TabIndex = 4
        Me.LabelX2.Text = "密码"
        '
        'TabItem1
        '
        Me.TabItem1.AttachedControl = Me.TabControlPanel1
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.Text = "基本信息"
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.CheckBoxX127)
        Me.TabControlPanel2.Controls.Add(Me.CheckBoxX128)
        Me.TabControlPanel2.Controls.Add(Me.CheckBoxX125)
        Me.TabControlPanel2.Controls.Add(Me.CheckBoxX114)
        Me.TabControlPanel2.Controls.Add(Me.CheckBoxX116)
        Me.TabControlPanel2.Controls.Add(Me.CheckBoxX113)
        Me.TabControlPanel2.Controls.Add(Me.CheckBoxX112)
        Me.TabControlPanel2.Controls.Add(Me.CheckBoxX120)
        Me.TabControlPanel2.Controls.Add(Me.CheckBoxX117)
        Me.TabControlPanel2.Controls.Add(Me.CheckBoxX121)
        Me.TabControlPanel2.Controls.Add(Me.CheckBoxX115)
        Me.TabControlPanel2.Controls.Add(Me.CheckBoxX111)
        Me.TabControlPanel2.Controls.Add(Me.CheckBoxX118)
        Me.TabControlPanel2.Controls.Add(Me.CheckBoxX119)
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(507, 172)
        Me.TabControlPanel2.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel2.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel2.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel2.Style.GradientAngle = 90
        Me.TabControlPanel2.TabIndex = 2
        Me.TabControlPanel2.TabItem = Me.TabItem2
        '
        'CheckBoxX127
        '
        Me.CheckBoxX127.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX127.Location = New System.Drawing.Point(90, 149)
        Me.CheckBoxX127.Name = "CheckBoxX127"
        Me.CheckBoxX127.Size = New System.Drawing.Size(117, 23)
        Me.CheckBoxX127.TabIndex = 18
        Me.CheckBoxX127.Text = "新增／管理用户"
        '
        'CheckBoxX128
        '
        Me.CheckBoxX128.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX128.Location = New System.Drawing.Point(213, 149)
        Me.CheckBoxX128.Name = "CheckBoxX128"
        Me.CheckBoxX128.Size = New System.Drawing.Size(101, 23)
        Me.CheckBoxX128.TabIndex = 25
        Me.CheckBoxX128.Text = "备份恢复数据"
        '
        'CheckBoxX125
        '
        Me.CheckBoxX125.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX125.Location = New System.Drawing.Point(9, 149)
        Me.CheckBoxX125.Name = "CheckBoxX125"
        Me.CheckBoxX125.Size = New System.Drawing.Size(75, 23)
        Me.CheckBoxX125.TabIndex = 26
        Me.CheckBoxX125.Text = "参数设定"
        '
        'CheckBoxX114
        '
        Me.CheckBoxX114.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX114.Location = New System.Drawing.Point(171, 33)
        Me.CheckBoxX114.Name = "CheckBoxX114"
        Me.CheckBoxX114.Size = New System.Drawing.Size(75, 23)
        Me.CheckBoxX114.TabIndex = 27
        Me.CheckBoxX114.Text = "房源查询"
        '
        'CheckBoxX116
        '
        Me.CheckBoxX116.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX116.Location = New System.Drawing.Point(9, 62)
        Me.CheckBoxX116.Name = "CheckBoxX116"
        Me.CheckBoxX116.Size = New System.Drawing.Size(75, 23)
        Me.CheckBoxX116.TabIndex = 21
        Me.CheckBoxX116.Text = "新增客源"
        '
        'CheckBoxX113
        '
        Me.CheckBoxX113.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX113.Location = New System.Drawing.Point(90, 33)
        Me.CheckBoxX113.Name = "CheckBoxX113"
        Me.CheckBoxX113.Size = New System.Drawing.Size(75, 23)
        Me.CheckBoxX113.TabIndex = 15
        Me.CheckBoxX113.Text = "编辑房源"
        '
        'CheckBoxX112
        '
        Me.CheckBoxX112.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX112.Location = New System.Drawing.Point(9, 33)
        Me.CheckBoxX112.Name = "CheckBoxX112"
        Me.CheckBoxX112.Size = New System.Drawing.Size(75, 23)
        Me.CheckBoxX112.TabIndex = 14
        Me.CheckBoxX112.Text = "新增房源"
        '
        'CheckBoxX120
        '
        Me.CheckBoxX120.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX120.Checked = True
        Me.CheckBoxX120.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxX120.CheckValue = "Y"
        Me.CheckBoxX120.Location = New System.Drawing.Point(90, 91)
        Me.CheckBoxX120.Name = "CheckBoxX120"
        Me.CheckBoxX120.Size = New System.Drawing.Size(75, 23)
        Me.CheckBoxX120.TabIndex = 22
        Me.CheckBoxX120.Text = "业绩查询"
        Me.CheckBoxX120.Visible = False
        '
        'CheckBoxX117
        '
        Me.CheckBoxX117.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX117.Location = New System.Drawing.Point(90, 62)
        Me.CheckBoxX117.Name = "CheckBoxX117"
        Me.CheckBoxX117.Size = New System.Drawing.Size(75, 23)
        Me.CheckBoxX117.TabIndex = 23
        Me.CheckBoxX117.Text = "编辑客源"
        '
        'CheckBoxX121
        '
        Me.CheckBoxX121.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX121.Location = New System.Drawing.Point(9, 120)
        Me.CheckBoxX121.Name = "CheckBoxX121"
        Me.CheckBoxX121.Size = New System.Drawing.Size(75, 23)
        Me.CheckBoxX121.TabIndex = 19
        Me.CheckBoxX121.Text = "添加进度"
        '
        'CheckBoxX115
        '
        Me.CheckBoxX115.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX115.Location = New System.Drawing.Point(252, 33)
        Me.CheckBoxX115.Name = "CheckBoxX115"
        Me.CheckBoxX115.Size = New System.Drawing.Size(101, 23)
        Me.CheckBoxX115.TabIndex = 24
        Me.CheckBoxX115.Text = "查看成交楼盘"
        '
        'CheckBoxX111
        '
        Me.CheckBoxX111.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX111.Location = New System.Drawing.Point(9, 4)
        Me.CheckBoxX111.Name = "CheckBoxX111"
        Me.CheckBoxX111.Size = New System.Drawing.Size(126, 23)
        Me.CheckBoxX111.TabIndex = 17
        Me.CheckBoxX111.Text = "是否查看保密信息"
        '
        'CheckBoxX118
        '
        Me.CheckBoxX118.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX118.Location = New System.Drawing.Point(171, 62)
        Me.CheckBoxX118.Name = "CheckBoxX118"
        Me.CheckBoxX118.Size = New System.Drawing.Size(75, 23)
        Me.CheckBoxX118.TabIndex = 20
        Me.CheckBoxX118.Text = "客源查询"
        '
        'CheckBoxX119
        '
        Me.CheckBoxX119.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX119.Location = New System.Drawing.Point(9, 91)
        Me.CheckBoxX119.Name = "CheckBoxX119"
        Me.CheckBoxX119.Size = New System.Drawing.Size(75, 23)
        Me.CheckBoxX119.TabIndex = 16
        Me.CheckBoxX119.Text = "楼盘成交"
        '
        'TabItem2
        '
        Me.TabItem2.AttachedControl = Me.TabControlPanel2
        Me.TabItem2.Name = "TabItem2"
        Me.TabItem2.Text = "权限"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX1.Location = New System.Drawing.Point(7, 423)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX1.TabIndex = 1
        Me.ButtonX1.Text = "保存"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX2.Location = New System.Drawing.Point(88, 423)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX2.TabIndex = 1
        Me.ButtonX2.Text = "删除用户"
        '
        '管理用户
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(530, 500)
        Me.Controls.Add(Me.ListViewEx1)
        Me.Controls.Add(Me.ButtonX2)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "管理用户"
        Me.Text = "管理用户"
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabControlPanel1.ResumeLayout(False)
        Me.TabControlPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibbonControl1 As DevComponents.DotNetBar.RibbonControl
    Friend WithEvents ListViewEx1 As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TabControl1 As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem1 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem2 As DevComponents.DotNetBar.TabItem
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CheckBoxX127 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX128 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX125 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX114 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX116 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX113 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX112 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX120 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX117 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX121 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX115 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX111 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX118 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX119 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
End Class
