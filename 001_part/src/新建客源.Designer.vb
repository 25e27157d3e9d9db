<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 新建客源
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
        Me.RibbonControl1 = New DevComponents.DotNetBar.RibbonControl
        Me.TabControl1 = New DevComponents.DotNetBar.TabControl
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabControlPanel3 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabControlPanel4 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabControlPanel5 = New DevComponents.DotNetBar.TabControlPanel
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabItem2 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabItem3 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabItem4 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabItem5 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.ComboBoxEx1 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.ComboBoxEx2 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX
        Me.ComboBoxEx3 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.ComboBoxEx4 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.ComboBoxEx5 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.ComboBoxEx6 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.ComboBoxEx7 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.TextBoxX3 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX4 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX5 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX6 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX7 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX8 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX9 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX10 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX11 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.CheckBoxX1 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX2 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX
        Me.TextBoxX16 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX17 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX18 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX19 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX20 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX21 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX33 = New DevComponents.DotNetBar.LabelX
        Me.LabelX34 = New DevComponents.DotNetBar.LabelX
        Me.LabelX35 = New DevComponents.DotNetBar.LabelX
        Me.LabelX36 = New DevComponents.DotNetBar.LabelX
        Me.LabelX37 = New DevComponents.DotNetBar.LabelX
        Me.TextBoxX24 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX25 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX26 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX27 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX28 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX29 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.CaptionVisible = True
        Me.RibbonControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonControl1.Name = "RibbonControl1"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabControlPanel1)
        Me.TabControl1.Controls.Add(Me.TabControlPanel2)
        Me.TabControl1.Controls.Add(Me.TabControlPanel3)
        Me.TabControl1.Controls.Add(Me.TabControlPanel4)
        Me.TabControl1.Controls.Add(Me.TabControlPanel5)
        Me.TabControl1.Location = New System.Drawing.Point(10, 37)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(719, 195)
        Me.TabControl1.Tabs.Add(Me.TabItem1)
        Me.TabControl1.Tabs.Add(Me.TabItem2)
        Me.TabControl1.Tabs.Add(Me.TabItem3)
        Me.TabControl1.Tabs.Add(Me.TabItem4)
        Me.TabControl1.Tabs.Add(Me.TabItem5)
        '
        'TabControlPanel1 基础信息
        '
        Me.TabControlPanel1.Controls.Add(Me.LabelX4)
        Me.TabControlPanel1.Controls.Add(Me.TextBoxX2)
        Me.TabControlPanel1.Controls.Add(Me.LabelX2)
        Me.TabControlPanel1.Controls.Add(Me.ComboBoxEx1)
        Me.TabControlPanel1.Controls.Add(Me.LabelX3)
        Me.TabControlPanel1.Controls.Add(Me.ComboBoxEx2)
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.TabItem = Me.TabItem1
        Me.LabelX4.Location = New System.Drawing.Point(6, 4)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(59, 21)
        Me.LabelX4.Text = "客源编号"
        Me.TextBoxX2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBoxX2.Location = New System.Drawing.Point(71, 2)
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.Size = New System.Drawing.Size(100, 21)
        Me.LabelX2.Location = New System.Drawing.Point(6, 32)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(59, 18)
        Me.LabelX2.Text = "客户来源"
        Me.ComboBoxEx1.Location = New System.Drawing.Point(71, 29)
        Me.ComboBoxEx1.Name = "ComboBoxEx1"
        Me.ComboBoxEx1.Size = New System.Drawing.Size(108, 21)
        Me.LabelX3.Location = New System.Drawing.Point(6, 56)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(37, 16)
        Me.LabelX3.Text = "状态"
        Me.ComboBoxEx2.Location = New System.Drawing.Point(71, 56)
        Me.ComboBoxEx2.Name = "ComboBoxEx2"
        Me.ComboBoxEx2.Size = New System.Drawing.Size(108, 21)
        Me.TabItem1.AttachedControl = Me.TabControlPanel1
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.Text = "基础信息"
        '
        'TabControlPanel2 客户需求
        '
        Me.TabControlPanel2.Controls.Add(Me.LabelX20)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX11)
        Me.TabControlPanel2.Controls.Add(Me.LabelX5)
        Me.TabControlPanel2.Controls.Add(Me.ComboBoxEx3)
        Me.TabControlPanel2.Controls.Add(Me.LabelX7)
        Me.TabControlPanel2.Controls.Add(Me.ComboBoxEx4)
        Me.TabControlPanel2.Controls.Add(Me.LabelX6)
        Me.TabControlPanel2.Controls.Add(Me.ComboBoxEx5)
        Me.TabControlPanel2.Controls.Add(Me.LabelX8)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX3)
        Me.TabControlPanel2.Controls.Add(Me.LabelX9)
        Me.TabControlPanel2.Controls.Add(Me.ComboBoxEx6)
        Me.TabControlPanel2.Controls.Add(Me.LabelX10)
        Me.TabControlPanel2.Controls.Add(Me.ComboBoxEx7)
        Me.TabControlPanel2.Controls.Add(Me.LabelX11)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX4)
        Me.TabControlPanel2.Controls.Add(Me.LabelX12)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX5)
        Me.TabControlPanel2.Controls.Add(Me.LabelX13)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX6)
        Me.TabControlPanel2.Controls.Add(Me.LabelX14)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX7)
        Me.TabControlPanel2.Controls.Add(Me.LabelX15)
        Me.TabControlPanel2.Controls.Add(Me.LabelX16)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX8)
        Me.TabControlPanel2.Controls.Add(Me.LabelX17)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX9)
        Me.TabControlPanel2.Controls.Add(Me.LabelX18)
        Me.TabControlPanel2.Controls.Add(Me.LabelX19)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX10)
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.TabItem = Me.TabItem2
        Me.LabelX20.Location = New System.Drawing.Point(5, 9)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(59, 23)
        Me.LabelX20.Text = "物业名称"
        Me.TextBoxX11.Location = New System.Drawing.Point(70, 9)
        Me.TextBoxX11.Name = "TextBoxX11"
        Me.TextBoxX11.Size = New System.Drawing.Size(100, 21)
        Me.LabelX5.Location = New System.Drawing.Point(176, 9)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(55, 23)
        Me.LabelX5.Text = "物业用途"
        Me.ComboBoxEx3.Location = New System.Drawing.Point(237, 9)
        Me.ComboBoxEx3.Name = "ComboBoxEx3"
        Me.ComboBoxEx3.Size = New System.Drawing.Size(104, 21)
        Me.LabelX7.Location = New System.Drawing.Point(369, 7)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(54, 23)
        Me.LabelX7.Text = "物业类别"
        Me.ComboBoxEx4.Location = New System.Drawing.Point(429, 7)
        Me.ComboBoxEx4.Name = "ComboBoxEx4"
        Me.ComboBoxEx4.Size = New System.Drawing.Size(108, 21)
        Me.LabelX6.Location = New System.Drawing.Point(560, 5)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(29, 23)
        Me.LabelX6.Text = "装修"
        Me.ComboBoxEx5.Location = New System.Drawing.Point(593, 7)
        Me.ComboBoxEx5.Name = "ComboBoxEx5"
        Me.ComboBoxEx5.Size = New System.Drawing.Size(99, 21)
        Me.LabelX8.Location = New System.Drawing.Point(6, 35)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(59, 23)
        Me.LabelX8.Text = "具体地址"
        Me.TextBoxX3.Location = New System.Drawing.Point(70, 36)
        Me.TextBoxX3.Name = "TextBoxX3"
        Me.TextBoxX3.Size = New System.Drawing.Size(292, 21)
        Me.LabelX9.Location = New System.Drawing.Point(369, 36)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(54, 23)
        Me.LabelX9.Text = "所处区域"
        Me.ComboBoxEx6.Location = New System.Drawing.Point(429, 36)
        Me.ComboBoxEx6.Name = "ComboBoxEx6"
        Me.ComboBoxEx6.Size = New System.Drawing.Size(108, 21)
        Me.LabelX10.Location = New System.Drawing.Point(560, 32)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(34, 23)
        Me.LabelX10.Text = "类型"
        Me.ComboBoxEx7.Location = New System.Drawing.Point(593, 34)
        Me.ComboBoxEx7.Name = "ComboBoxEx7"
        Me.ComboBoxEx7.Size = New System.Drawing.Size(99, 21)
        Me.LabelX11.Location = New System.Drawing.Point(6, 65)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(59, 23)
        Me.LabelX11.Text = "房间数量"
        Me.TextBoxX4.Location = New System.Drawing.Point(70, 65)
        Me.TextBoxX4.Name = "TextBoxX4"
        Me.TextBoxX4.Size = New System.Drawing.Size(40, 21)
        Me.LabelX12.Location = New System.Drawing.Point(117, 65)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(21, 23)
        Me.LabelX12.Text = "→"
        Me.TextBoxX5.Location = New System.Drawing.Point(144, 65)
        Me.TextBoxX5.Name = "TextBoxX5"
        Me.TextBoxX5.Size = New System.Drawing.Size(40, 21)
        Me.LabelX13.Location = New System.Drawing.Point(190, 65)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(54, 23)
        Me.LabelX13.Text = "建筑面积"
        Me.TextBoxX6.Location = New System.Drawing.Point(250, 65)
        Me.TextBoxX6.Name = "TextBoxX6"
        Me.TextBoxX6.Size = New System.Drawing.Size(40, 21)
        Me.LabelX14.Location = New System.Drawing.Point(296, 65)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(21, 23)
        Me.LabelX14.Text = "→"
        Me.TextBoxX7.Location = New System.Drawing.Point(322, 65)
        Me.TextBoxX7.Name = "TextBoxX7"
        Me.TextBoxX7.Size = New System.Drawing.Size(40, 21)
        Me.LabelX15.Location = New System.Drawing.Point(368, 65)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(42, 23)
        Me.LabelX15.Text = "平方米"
        Me.LabelX16.Location = New System.Drawing.Point(429, 65)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(54, 23)
        Me.LabelX16.Text = "建成年份"
        Me.TextBoxX8.Location = New System.Drawing.Point(489, 65)
        Me.TextBoxX8.Name = "TextBoxX8"
        Me.TextBoxX8.Size = New System.Drawing.Size(48, 21)
        Me.LabelX17.Location = New System.Drawing.Point(543, 65)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(21, 23)
        Me.LabelX17.Text = "→"
        Me.TextBoxX9.Location = New System.Drawing.Point(570, 65)
        Me.TextBoxX9.Name = "TextBoxX9"
        Me.TextBoxX9.Size = New System.Drawing.Size(48, 21)
        Me.LabelX18.Location = New System.Drawing.Point(624, 65)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(18, 23)
        Me.LabelX18.Text = "年"
        Me.LabelX19.Location = New System.Drawing.Point(6, 94)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(59, 23)
        Me.LabelX19.Text = "其他需求"
        Me.TextBoxX10.Location = New System.Drawing.Point(70, 94)
        Me.TextBoxX10.Name = "TextBoxX10"
        Me.TextBoxX10.Size = New System.Drawing.Size(622, 21)
        Me.TabItem2.AttachedControl = Me.TabControlPanel2
        Me.TabItem2.Name = "TabItem2"
        Me.TabItem2.Text = "客户需求"
        '
        'TabControlPanel3 需求价位：求租、求购可同时勾选
        '
        Me.TabControlPanel3.Controls.Add(Me.CheckBoxX1)
        Me.TabControlPanel3.Controls.Add(Me.LabelX25)
        Me.TabControlPanel3.Controls.Add(Me.TextBoxX16)
        Me.TabControlPanel3.Controls.Add(Me.LabelX28)
        Me.TabControlPanel3.Controls.Add(Me.TextBoxX18)
        Me.TabControlPanel3.Controls.Add(Me.LabelX29)
        Me.TabControlPanel3.Controls.Add(Me.TextBoxX20)
        Me.TabControlPanel3.Controls.Add(Me.CheckBoxX2)
        Me.TabControlPanel3.Controls.Add(Me.LabelX26)
        Me.TabControlPanel3.Controls.Add(Me.TextBoxX17)
        Me.TabControlPanel3.Controls.Add(Me.LabelX27)
        Me.TabControlPanel3.Controls.Add(Me.TextBoxX19)
        Me.TabControlPanel3.Controls.Add(Me.LabelX30)
        Me.TabControlPanel3.Controls.Add(Me.TextBoxX21)
        Me.TabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel3.Name = "TabControlPanel3"
        Me.TabControlPanel3.TabItem = Me.TabItem3
        Me.CheckBoxX1.Location = New System.Drawing.Point(8, 11)
        Me.CheckBoxX1.Name = "CheckBoxX1"
        Me.CheckBoxX1.Size = New System.Drawing.Size(75, 23)
        Me.CheckBoxX1.Text = "求租房屋"
        Me.LabelX25.Location = New System.Drawing.Point(108, 11)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(48, 23)
        Me.LabelX25.Text = "求租价"
        Me.TextBoxX16.Location = New System.Drawing.Point(162, 13)
        Me.TextBoxX16.Name = "TextBoxX16"
        Me.TextBoxX16.ReadOnly = True
        Me.TextBoxX16.Size = New System.Drawing.Size(50, 21)
        Me.LabelX28.Location = New System.Drawing.Point(218, 13)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(15, 23)
        Me.LabelX28.Text = "→"
        Me.TextBoxX18.Location = New System.Drawing.Point(239, 13)
        Me.TextBoxX18.Name = "TextBoxX18"
        Me.TextBoxX18.ReadOnly = True
        Me.TextBoxX18.Size = New System.Drawing.Size(50, 21)
        Me.LabelX29.Location = New System.Drawing.Point(295, 13)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(59, 23)
        Me.LabelX29.Text = "说明"
        Me.TextBoxX20.Location = New System.Drawing.Point(360, 13)
        Me.TextBoxX20.Name = "TextBoxX20"
        Me.TextBoxX20.ReadOnly = True
        Me.TextBoxX20.Size = New System.Drawing.Size(336, 21)
        Me.CheckBoxX2.Location = New System.Drawing.Point(8, 40)
        Me.CheckBoxX2.Name = "CheckBoxX2"
        Me.CheckBoxX2.Size = New System.Drawing.Size(75, 23)
        Me.CheckBoxX2.Text = "求购房屋"
        Me.LabelX26.Location = New System.Drawing.Point(108, 40)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(48, 23)
        Me.LabelX26.Text = "购买价"
        Me.TextBoxX17.Location = New System.Drawing.Point(162, 40)
        Me.TextBoxX17.Name = "TextBoxX17"
        Me.TextBoxX17.ReadOnly = True
        Me.TextBoxX17.Size = New System.Drawing.Size(50, 21)
        Me.LabelX27.Location = New System.Drawing.Point(218, 38)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(15, 23)
        Me.LabelX27.Text = "→"
        Me.TextBoxX19.Location = New System.Drawing.Point(239, 40)
        Me.TextBoxX19.Name = "TextBoxX19"
        Me.TextBoxX19.ReadOnly = True
        Me.TextBoxX19.Size = New System.Drawing.Size(50, 21)
        Me.LabelX30.Location = New System.Drawing.Point(295, 36)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(59, 23)
        Me.LabelX30.Text = "说明"
        Me.TextBoxX21.Location = New System.Drawing.Point(360, 40)
        Me.TextBoxX21.Name = "TextBoxX21"
        Me.TextBoxX21.ReadOnly = True
        Me.TextBoxX21.Size = New System.Drawing.Size(336, 21)
        Me.TabItem3.AttachedControl = Me.TabControlPanel3
        Me.TabItem3.Name = "TabItem3"
        Me.TabItem3.Text = "需求价位"
        '
        'TabControlPanel4 保密信息
        '
        Me.TabControlPanel4.Controls.Add(Me.LabelX36)
        Me.TabControlPanel4.Controls.Add(Me.TextBoxX28)
        Me.TabControlPanel4.Controls.Add(Me.LabelX37)
        Me.TabControlPanel4.Controls.Add(Me.TextBoxX27)
        Me.TabControlPanel4.Controls.Add(Me.LabelX33)
        Me.TabControlPanel4.Controls.Add(Me.TextBoxX24)
        Me.TabControlPanel4.Controls.Add(Me.LabelX35)
        Me.TabControlPanel4.Controls.Add(Me.TextBoxX26)
        Me.TabControlPanel4.Controls.Add(Me.LabelX34)
        Me.TabControlPanel4.Controls.Add(Me.TextBoxX25)
        Me.TabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel4.Name = "TabControlPanel4"
        Me.TabControlPanel4.TabItem = Me.TabItem4
        Me.LabelX36.Location = New System.Drawing.Point(6, 4)
        Me.LabelX36.Name = "LabelX36"
        Me.LabelX36.Size = New System.Drawing.Size(59, 23)
        Me.LabelX36.Text = "客户姓名"
        Me.TextBoxX28.Location = New System.Drawing.Point(71, 4)
        Me.TextBoxX28.Name = "TextBoxX28"
        Me.TextBoxX28.Size = New System.Drawing.Size(100, 21)
        Me.LabelX37.Location = New System.Drawing.Point(6, 33)
        Me.LabelX37.Name = "LabelX37"
        Me.LabelX37.Size = New System.Drawing.Size(59, 23)
        Me.LabelX37.Text = "客户电话"
        Me.TextBoxX27.Location = New System.Drawing.Point(71, 33)
        Me.TextBoxX27.Name = "TextBoxX27"
        Me.TextBoxX27.Size = New System.Drawing.Size(100, 21)
        Me.LabelX33.Location = New System.Drawing.Point(177, 33)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(54, 23)
        Me.LabelX33.Text = "手机号码"
        Me.TextBoxX24.Location = New System.Drawing.Point(237, 33)
        Me.TextBoxX24.Name = "TextBoxX24"
        Me.TextBoxX24.Size = New System.Drawing.Size(100, 21)
        Me.LabelX35.Location = New System.Drawing.Point(6, 62)
        Me.LabelX35.Name = "LabelX35"
        Me.LabelX35.Size = New System.Drawing.Size(59, 23)
        Me.LabelX35.Text = "联系地址"
        Me.TextBoxX26.Location = New System.Drawing.Point(71, 62)
        Me.TextBoxX26.Name = "TextBoxX26"
        Me.TextBoxX26.Size = New System.Drawing.Size(266, 21)
        Me.LabelX34.Location = New System.Drawing.Point(6, 91)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(59, 23)
        Me.LabelX34.Text = "备注说明"
        Me.TextBoxX25.Location = New System.Drawing.Point(71, 91)
        Me.TextBoxX25.Name = "TextBoxX25"
        Me.TextBoxX25.Size = New System.Drawing.Size(623, 21)
        Me.TabItem4.AttachedControl = Me.TabControlPanel4
        Me.TabItem4.Name = "TabItem4"
        Me.TabItem4.Text = "保密信息"
        '
        'TabControlPanel5 详细信息
        '
        Me.TabControlPanel5.Controls.Add(Me.TextBoxX29)
        Me.TabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel5.Name = "TabControlPanel5"
        Me.TabControlPanel5.TabItem = Me.TabItem5
        Me.TextBoxX29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxX29.Multiline = True
        Me.TextBoxX29.Name = "TextBoxX29"
        Me.TabItem5.AttachedControl = Me.TabControlPanel5
        Me.TabItem5.Name = "TabItem5"
        Me.TabItem5.Text = "详细信息"
        '
        'ButtonX2
        '
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX2.Location = New System.Drawing.Point(654, 238)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX2.Text = "保存"
        '
        '新建客源
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(739, 270)
        Me.Controls.Add(Me.ButtonX2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "新建客源"
        Me.Text = "新建客源"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibbonControl1 As DevComponents.DotNetBar.RibbonControl
    Friend WithEvents TabControl1 As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabControlPanel3 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabControlPanel4 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabControlPanel5 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem1 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabItem2 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabItem3 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabItem4 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabItem5 As DevComponents.DotNetBar.TabItem
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ComboBoxEx1 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboBoxEx2 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ComboBoxEx3 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboBoxEx4 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboBoxEx5 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboBoxEx6 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboBoxEx7 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents TextBoxX3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX4 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX5 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX6 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX7 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX8 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX9 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX10 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX11 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents CheckBoxX1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX30 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX16 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX17 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX18 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX19 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX20 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX21 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX33 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX34 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX35 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX36 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX37 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX24 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX25 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX26 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX27 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX28 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX29 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
End Class
