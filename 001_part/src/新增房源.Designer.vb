<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 新增房源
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
        Me.LabelX44 = New DevComponents.DotNetBar.LabelX
        Me.TextBoxX9 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX21 = New DevComponents.DotNetBar.Controls.TextBoxX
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
        Me.LabelX41 = New DevComponents.DotNetBar.LabelX
        Me.LabelX42 = New DevComponents.DotNetBar.LabelX
        Me.LabelX43 = New DevComponents.DotNetBar.LabelX
        Me.ComboBoxEx3 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.ComboBoxEx4 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.ComboBoxEx5 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.ComboBoxEx6 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.ComboBoxEx7 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.TextBoxX10 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX11 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX12 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX13 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX16 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX22 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX23 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.f1 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.f2 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.f3 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX
        Me.TextBoxX25 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX26 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX27 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX28 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX
        Me.CheckBoxX1 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX2 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX3 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX
        Me.TextBoxX14 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX15 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX17 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX18 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX19 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX20 = New DevComponents.DotNetBar.Controls.TextBoxX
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
        Me.TabControl1.Location = New System.Drawing.Point(8, 37)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabControl1.Size = New System.Drawing.Size(715, 216)
        Me.TabControl1.Tabs.Add(Me.TabItem1)
        Me.TabControl1.Tabs.Add(Me.TabItem2)
        Me.TabControl1.Tabs.Add(Me.TabItem3)
        Me.TabControl1.Tabs.Add(Me.TabItem4)
        Me.TabControl1.Tabs.Add(Me.TabItem5)
        '
        'TabControlPanel1 基础信息
        '
        Me.TabControlPanel1.Controls.Add(Me.LabelX2)
        Me.TabControlPanel1.Controls.Add(Me.TextBoxX9)
        Me.TabControlPanel1.Controls.Add(Me.LabelX44)
        Me.TabControlPanel1.Controls.Add(Me.TextBoxX21)
        Me.TabControlPanel1.Controls.Add(Me.LabelX3)
        Me.TabControlPanel1.Controls.Add(Me.ComboBoxEx1)
        Me.TabControlPanel1.Controls.Add(Me.LabelX4)
        Me.TabControlPanel1.Controls.Add(Me.ComboBoxEx2)
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.TabItem = Me.TabItem1
        Me.LabelX2.Location = New System.Drawing.Point(9, 4)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(75, 23)
        Me.LabelX2.Text = "房源编号"
        Me.TextBoxX9.Location = New System.Drawing.Point(89, 4)
        Me.TextBoxX9.Name = "TextBoxX9"
        Me.TextBoxX9.Size = New System.Drawing.Size(100, 21)
        Me.LabelX44.Location = New System.Drawing.Point(9, 30)
        Me.LabelX44.Name = "LabelX44"
        Me.LabelX44.Size = New System.Drawing.Size(75, 23)
        Me.LabelX44.Text = "物业名称"
        Me.TextBoxX21.Location = New System.Drawing.Point(89, 30)
        Me.TextBoxX21.Name = "TextBoxX21"
        Me.TextBoxX21.Size = New System.Drawing.Size(100, 21)
        Me.LabelX3.Location = New System.Drawing.Point(9, 59)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(75, 23)
        Me.LabelX3.Text = "房屋来源"
        Me.ComboBoxEx1.Location = New System.Drawing.Point(89, 57)
        Me.ComboBoxEx1.Name = "ComboBoxEx1"
        Me.ComboBoxEx1.Size = New System.Drawing.Size(121, 21)
        Me.LabelX4.Location = New System.Drawing.Point(9, 88)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(75, 23)
        Me.LabelX4.Text = "当前状态"
        Me.ComboBoxEx2.Location = New System.Drawing.Point(89, 84)
        Me.ComboBoxEx2.Name = "ComboBoxEx2"
        Me.ComboBoxEx2.Size = New System.Drawing.Size(121, 21)
        Me.TabItem1.AttachedControl = Me.TabControlPanel1
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.Text = "基础信息"
        '
        'TabControlPanel2 房源情况
        '
        Me.TabControlPanel2.Controls.Add(Me.LabelX5)
        Me.TabControlPanel2.Controls.Add(Me.ComboBoxEx3)
        Me.TabControlPanel2.Controls.Add(Me.LabelX6)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX13)
        Me.TabControlPanel2.Controls.Add(Me.LabelX7)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX22)
        Me.TabControlPanel2.Controls.Add(Me.LabelX8)
        Me.TabControlPanel2.Controls.Add(Me.ComboBoxEx5)
        Me.TabControlPanel2.Controls.Add(Me.LabelX9)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX16)
        Me.TabControlPanel2.Controls.Add(Me.LabelX10)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX23)
        Me.TabControlPanel2.Controls.Add(Me.LabelX11)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX10)
        Me.TabControlPanel2.Controls.Add(Me.LabelX12)
        Me.TabControlPanel2.Controls.Add(Me.ComboBoxEx6)
        Me.TabControlPanel2.Controls.Add(Me.LabelX13)
        Me.TabControlPanel2.Controls.Add(Me.ComboBoxEx7)
        Me.TabControlPanel2.Controls.Add(Me.LabelX14)
        Me.TabControlPanel2.Controls.Add(Me.f1)
        Me.TabControlPanel2.Controls.Add(Me.LabelX43)
        Me.TabControlPanel2.Controls.Add(Me.f2)
        Me.TabControlPanel2.Controls.Add(Me.LabelX42)
        Me.TabControlPanel2.Controls.Add(Me.f3)
        Me.TabControlPanel2.Controls.Add(Me.LabelX41)
        Me.TabControlPanel2.Controls.Add(Me.LabelX15)
        Me.TabControlPanel2.Controls.Add(Me.ComboBoxEx4)
        Me.TabControlPanel2.Controls.Add(Me.LabelX16)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX11)
        Me.TabControlPanel2.Controls.Add(Me.LabelX17)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX12)
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.TabItem = Me.TabItem2
        Me.LabelX5.Location = New System.Drawing.Point(8, 4)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(59, 23)
        Me.LabelX5.Text = "所在城区"
        Me.ComboBoxEx3.Location = New System.Drawing.Point(73, 6)
        Me.ComboBoxEx3.Name = "ComboBoxEx3"
        Me.ComboBoxEx3.Size = New System.Drawing.Size(121, 21)
        Me.LabelX6.Location = New System.Drawing.Point(232, 4)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(59, 23)
        Me.LabelX6.Text = "房屋面积"
        Me.TextBoxX13.Location = New System.Drawing.Point(297, 6)
        Me.TextBoxX13.Name = "TextBoxX13"
        Me.TextBoxX13.Size = New System.Drawing.Size(100, 21)
        Me.LabelX7.Location = New System.Drawing.Point(444, 4)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(59, 23)
        Me.LabelX7.Text = "房屋价格"
        Me.TextBoxX22.Location = New System.Drawing.Point(508, 6)
        Me.TextBoxX22.Name = "TextBoxX22"
        Me.TextBoxX22.Size = New System.Drawing.Size(100, 21)
        Me.LabelX8.Location = New System.Drawing.Point(9, 33)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(58, 23)
        Me.LabelX8.Text = "房屋类型"
        Me.ComboBoxEx5.Location = New System.Drawing.Point(73, 33)
        Me.ComboBoxEx5.Name = "ComboBoxEx5"
        Me.ComboBoxEx5.Size = New System.Drawing.Size(121, 21)
        Me.LabelX9.Location = New System.Drawing.Point(232, 33)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(59, 23)
        Me.LabelX9.Text = "所在楼层"
        Me.TextBoxX16.Location = New System.Drawing.Point(297, 33)
        Me.TextBoxX16.Name = "TextBoxX16"
        Me.TextBoxX16.Size = New System.Drawing.Size(100, 21)
        Me.LabelX10.Location = New System.Drawing.Point(444, 33)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(59, 23)
        Me.LabelX10.Text = "楼层总数"
        Me.TextBoxX23.Location = New System.Drawing.Point(508, 33)
        Me.TextBoxX23.Name = "TextBoxX23"
        Me.TextBoxX23.Size = New System.Drawing.Size(100, 21)
        Me.LabelX11.Location = New System.Drawing.Point(9, 62)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(58, 23)
        Me.LabelX11.Text = "建房年代"
        Me.TextBoxX10.Location = New System.Drawing.Point(73, 60)
        Me.TextBoxX10.Name = "TextBoxX10"
        Me.TextBoxX10.Size = New System.Drawing.Size(100, 21)
        Me.LabelX12.Location = New System.Drawing.Point(232, 62)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(59, 23)
        Me.LabelX12.Text = "装修标准"
        Me.ComboBoxEx6.Location = New System.Drawing.Point(297, 61)
        Me.ComboBoxEx6.Name = "ComboBoxEx6"
        Me.ComboBoxEx6.Size = New System.Drawing.Size(121, 21)
        Me.LabelX13.Location = New System.Drawing.Point(444, 62)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(59, 23)
        Me.LabelX13.Text = "产权"
        Me.ComboBoxEx7.Location = New System.Drawing.Point(508, 60)
        Me.ComboBoxEx7.Name = "ComboBoxEx7"
        Me.ComboBoxEx7.Size = New System.Drawing.Size(121, 21)
        Me.LabelX14.Location = New System.Drawing.Point(9, 91)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(58, 23)
        Me.LabelX14.Text = "房屋结构"
        Me.f1.Location = New System.Drawing.Point(73, 91)
        Me.f1.Name = "f1"
        Me.f1.Size = New System.Drawing.Size(28, 21)
        Me.LabelX43.Location = New System.Drawing.Point(107, 91)
        Me.LabelX43.Name = "LabelX43"
        Me.LabelX43.Size = New System.Drawing.Size(16, 23)
        Me.LabelX43.Text = "房"
        Me.f2.Location = New System.Drawing.Point(129, 91)
        Me.f2.Name = "f2"
        Me.f2.Size = New System.Drawing.Size(27, 21)
        Me.LabelX42.Location = New System.Drawing.Point(160, 91)
        Me.LabelX42.Name = "LabelX42"
        Me.LabelX42.Size = New System.Drawing.Size(13, 23)
        Me.LabelX42.Text = "厅"
        Me.f3.Location = New System.Drawing.Point(179, 91)
        Me.f3.Name = "f3"
        Me.f3.Size = New System.Drawing.Size(27, 21)
        Me.LabelX41.Location = New System.Drawing.Point(212, 91)
        Me.LabelX41.Name = "LabelX41"
        Me.LabelX41.Size = New System.Drawing.Size(14, 23)
        Me.LabelX41.Text = "卫"
        Me.LabelX15.Location = New System.Drawing.Point(232, 91)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(59, 23)
        Me.LabelX15.Text = "户型"
        Me.ComboBoxEx4.Location = New System.Drawing.Point(297, 87)
        Me.ComboBoxEx4.Name = "ComboBoxEx4"
        Me.ComboBoxEx4.Size = New System.Drawing.Size(121, 21)
        Me.LabelX16.Location = New System.Drawing.Point(9, 120)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(58, 23)
        Me.LabelX16.Text = "具体地址"
        Me.TextBoxX11.Location = New System.Drawing.Point(73, 120)
        Me.TextBoxX11.Name = "TextBoxX11"
        Me.TextBoxX11.Size = New System.Drawing.Size(535, 21)
        Me.LabelX17.Location = New System.Drawing.Point(9, 149)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(58, 23)
        Me.LabelX17.Text = "配备设施"
        Me.TextBoxX12.Location = New System.Drawing.Point(73, 149)
        Me.TextBoxX12.Name = "TextBoxX12"
        Me.TextBoxX12.Size = New System.Drawing.Size(535, 21)
        Me.TabItem2.AttachedControl = Me.TabControlPanel2
        Me.TabItem2.Name = "TabItem2"
        Me.TabItem2.Text = "房源情况"
        '
        'TabControlPanel3 房源详细信息
        '
        Me.TabControlPanel3.Controls.Add(Me.TextBoxX2)
        Me.TabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel3.Name = "TabControlPanel3"
        Me.TabControlPanel3.TabItem = Me.TabItem3
        Me.TextBoxX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxX2.Multiline = True
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TabItem3.AttachedControl = Me.TabControlPanel3
        Me.TabItem3.Name = "TabItem3"
        Me.TabItem3.Text = "房源详细信息"
        '
        'TabControlPanel4 保密信息
        '
        Me.TabControlPanel4.Controls.Add(Me.LabelX18)
        Me.TabControlPanel4.Controls.Add(Me.TextBoxX25)
        Me.TabControlPanel4.Controls.Add(Me.LabelX19)
        Me.TabControlPanel4.Controls.Add(Me.TextBoxX26)
        Me.TabControlPanel4.Controls.Add(Me.LabelX20)
        Me.TabControlPanel4.Controls.Add(Me.TextBoxX27)
        Me.TabControlPanel4.Controls.Add(Me.LabelX21)
        Me.TabControlPanel4.Controls.Add(Me.TextBoxX28)
        Me.TabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel4.Name = "TabControlPanel4"
        Me.TabControlPanel4.TabItem = Me.TabItem4
        Me.LabelX18.Location = New System.Drawing.Point(8, 4)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(75, 23)
        Me.LabelX18.Text = "业主姓名"
        Me.TextBoxX25.Location = New System.Drawing.Point(80, 6)
        Me.TextBoxX25.Name = "TextBoxX25"
        Me.TextBoxX25.Size = New System.Drawing.Size(100, 21)
        Me.LabelX19.Location = New System.Drawing.Point(8, 33)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(75, 23)
        Me.LabelX19.Text = "联系电话"
        Me.TextBoxX26.Location = New System.Drawing.Point(80, 37)
        Me.TextBoxX26.Name = "TextBoxX26"
        Me.TextBoxX26.Size = New System.Drawing.Size(100, 21)
        Me.LabelX20.Location = New System.Drawing.Point(8, 62)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(75, 23)
        Me.LabelX20.Text = "手机号码"
        Me.TextBoxX27.Location = New System.Drawing.Point(80, 66)
        Me.TextBoxX27.Name = "TextBoxX27"
        Me.TextBoxX27.Size = New System.Drawing.Size(100, 21)
        Me.LabelX21.Location = New System.Drawing.Point(8, 91)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(75, 23)
        Me.LabelX21.Text = "业主说明"
        Me.TextBoxX28.Location = New System.Drawing.Point(80, 95)
        Me.TextBoxX28.Name = "TextBoxX28"
        Me.TextBoxX28.Size = New System.Drawing.Size(539, 21)
        Me.TabItem4.AttachedControl = Me.TabControlPanel4
        Me.TabItem4.Name = "TabItem4"
        Me.TabItem4.Text = "保密信息"
        '
        'TabControlPanel5 租售信息：出租只开放租价，出售只开放售价，租售两者都开放
        '
        Me.TabControlPanel5.Controls.Add(Me.LabelX24)
        Me.TabControlPanel5.Controls.Add(Me.CheckBoxX1)
        Me.TabControlPanel5.Controls.Add(Me.CheckBoxX2)
        Me.TabControlPanel5.Controls.Add(Me.CheckBoxX3)
        Me.TabControlPanel5.Controls.Add(Me.LabelX25)
        Me.TabControlPanel5.Controls.Add(Me.TextBoxX17)
        Me.TabControlPanel5.Controls.Add(Me.LabelX27)
        Me.TabControlPanel5.Controls.Add(Me.TextBoxX18)
        Me.TabControlPanel5.Controls.Add(Me.LabelX31)
        Me.TabControlPanel5.Controls.Add(Me.TextBoxX14)
        Me.TabControlPanel5.Controls.Add(Me.LabelX28)
        Me.TabControlPanel5.Controls.Add(Me.TextBoxX19)
        Me.TabControlPanel5.Controls.Add(Me.LabelX29)
        Me.TabControlPanel5.Controls.Add(Me.TextBoxX20)
        Me.TabControlPanel5.Controls.Add(Me.LabelX32)
        Me.TabControlPanel5.Controls.Add(Me.TextBoxX15)
        Me.TabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel5.Name = "TabControlPanel5"
        Me.TabControlPanel5.TabItem = Me.TabItem5
        Me.LabelX24.Location = New System.Drawing.Point(8, 4)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(55, 23)
        Me.LabelX24.Text = "房源类型"
        Me.CheckBoxX1.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX1.Checked = True
        Me.CheckBoxX1.Location = New System.Drawing.Point(69, 4)
        Me.CheckBoxX1.Name = "CheckBoxX1"
        Me.CheckBoxX1.Size = New System.Drawing.Size(55, 23)
        Me.CheckBoxX1.Text = "出租"
        Me.CheckBoxX2.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX2.Location = New System.Drawing.Point(130, 4)
        Me.CheckBoxX2.Name = "CheckBoxX2"
        Me.CheckBoxX2.Size = New System.Drawing.Size(48, 23)
        Me.CheckBoxX2.Text = "出售"
        Me.CheckBoxX3.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX3.Location = New System.Drawing.Point(184, 4)
        Me.CheckBoxX3.Name = "CheckBoxX3"
        Me.CheckBoxX3.Size = New System.Drawing.Size(52, 23)
        Me.CheckBoxX3.Text = "租售"
        Me.LabelX25.Location = New System.Drawing.Point(8, 32)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(55, 23)
        Me.LabelX25.Text = "租单价"
        Me.TextBoxX17.Location = New System.Drawing.Point(69, 32)
        Me.TextBoxX17.Name = "TextBoxX17"
        Me.TextBoxX17.Size = New System.Drawing.Size(100, 21)
        Me.LabelX27.Location = New System.Drawing.Point(209, 32)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(75, 23)
        Me.LabelX27.Text = "租总价"
        Me.TextBoxX18.Location = New System.Drawing.Point(290, 34)
        Me.TextBoxX18.Name = "TextBoxX18"
        Me.TextBoxX18.Size = New System.Drawing.Size(100, 21)
        Me.LabelX31.Location = New System.Drawing.Point(447, 32)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(75, 23)
        Me.LabelX31.Text = "租底价"
        Me.TextBoxX14.Location = New System.Drawing.Point(528, 34)
        Me.TextBoxX14.Name = "TextBoxX14"
        Me.TextBoxX14.Size = New System.Drawing.Size(100, 21)
        Me.LabelX28.Location = New System.Drawing.Point(8, 57)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(55, 23)
        Me.LabelX28.Text = "售单价"
        Me.TextBoxX19.Location = New System.Drawing.Point(69, 59)
        Me.TextBoxX19.Name = "TextBoxX19"
        Me.TextBoxX19.ReadOnly = True
        Me.TextBoxX19.Size = New System.Drawing.Size(100, 21)
        Me.LabelX29.Location = New System.Drawing.Point(209, 58)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(75, 23)
        Me.LabelX29.Text = "售总价"
        Me.TextBoxX20.Location = New System.Drawing.Point(290, 61)
        Me.TextBoxX20.Name = "TextBoxX20"
        Me.TextBoxX20.ReadOnly = True
        Me.TextBoxX20.Size = New System.Drawing.Size(100, 21)
        Me.LabelX32.Location = New System.Drawing.Point(447, 58)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(75, 23)
        Me.LabelX32.Text = "售底价"
        Me.TextBoxX15.Location = New System.Drawing.Point(528, 61)
        Me.TextBoxX15.Name = "TextBoxX15"
        Me.TextBoxX15.ReadOnly = True
        Me.TextBoxX15.Size = New System.Drawing.Size(100, 21)
        Me.TabItem5.AttachedControl = Me.TabControlPanel5
        Me.TabItem5.Name = "TabItem5"
        Me.TabItem5.Text = "租售信息"
        '
        'ButtonX2
        '
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Location = New System.Drawing.Point(7, 259)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX2.Text = "保存"
        '
        '新增房源
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(731, 290)
        Me.Controls.Add(Me.ButtonX2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "新增房源"
        Me.Text = "新增房源"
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
    Friend WithEvents LabelX44 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX9 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX21 As DevComponents.DotNetBar.Controls.TextBoxX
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
    Friend WithEvents LabelX41 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX42 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX43 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ComboBoxEx3 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboBoxEx4 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboBoxEx5 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboBoxEx6 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboBoxEx7 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents TextBoxX10 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX11 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX12 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX13 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX16 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX22 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX23 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents f1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents f2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents f3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX25 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX26 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX27 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX28 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CheckBoxX1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX3 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX31 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX32 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX14 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX15 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX17 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX18 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX19 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX20 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
End Class
