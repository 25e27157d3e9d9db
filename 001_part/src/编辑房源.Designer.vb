Partial Class 编辑房源
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(编辑房源))
        Me.RibbonControl1 = New DevComponents.DotNetBar.RibbonControl
        Me.DataGridViewX1 = New DevComponents.DotNetBar.Controls.DataGridViewX
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.TabControl1 = New DevComponents.DotNetBar.TabControl
        Me.TabControlPanel5 = New DevComponents.DotNetBar.TabControlPanel
        Me.CheckBoxX7 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx
        Me.CheckBoxX6 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX5 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX4 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.TextBoxX3 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX4 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX33 = New DevComponents.DotNetBar.LabelX
        Me.LabelX34 = New DevComponents.DotNetBar.LabelX
        Me.LabelX35 = New DevComponents.DotNetBar.LabelX
        Me.TextBoxX5 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX36 = New DevComponents.DotNetBar.LabelX
        Me.TextBoxX6 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX37 = New DevComponents.DotNetBar.LabelX
        Me.TextBoxX7 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX38 = New DevComponents.DotNetBar.LabelX
        Me.LabelX39 = New DevComponents.DotNetBar.LabelX
        Me.TextBoxX8 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX40 = New DevComponents.DotNetBar.LabelX
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.CheckBoxX3 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX2 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.CheckBoxX1 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.TextBoxX15 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX14 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX32 = New DevComponents.DotNetBar.LabelX
        Me.LabelX31 = New DevComponents.DotNetBar.LabelX
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX
        Me.TextBoxX20 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX
        Me.TextBoxX19 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX
        Me.TextBoxX18 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX
        Me.TextBoxX17 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX
        Me.TabItem5 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel4 = New DevComponents.DotNetBar.TabControlPanel
        Me.TextBoxX28 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX27 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX26 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX25 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX
        Me.TabItem4 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel3 = New DevComponents.DotNetBar.TabControlPanel
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TabItem3 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel
        Me.ComboBoxEx7 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.ComboBoxEx6 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.ComboBoxEx5 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.TextBoxX23 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX22 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.ComboBoxEx4 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.TextBoxX16 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX13 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX12 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX11 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX41 = New DevComponents.DotNetBar.LabelX
        Me.f3 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX42 = New DevComponents.DotNetBar.LabelX
        Me.f2 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX43 = New DevComponents.DotNetBar.LabelX
        Me.f1 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX10 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.ComboBoxEx3 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX
        Me.TabItem2 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel
        Me.ComboBoxEx2 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.ComboBoxEx1 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.TextBoxX9 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX
        Me.Command9 = New DevComponents.DotNetBar.Command
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.LabelX44 = New DevComponents.DotNetBar.LabelX
        Me.TextBoxX21 = New DevComponents.DotNetBar.Controls.TextBoxX
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabControlPanel5.SuspendLayout()
        Me.PanelEx1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel4.SuspendLayout()
        Me.TabControlPanel3.SuspendLayout()
        Me.TabControlPanel2.SuspendLayout()
        Me.TabControlPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'RibbonControl1
        Me.RibbonControl1.CaptionVisible = True
        Me.RibbonControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonControl1.KeyTipsFont = New System.Drawing.Font("Tahoma", 7.0!)
        Me.RibbonControl1.Location = New System.Drawing.Point(4, 1)
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.RibbonControl1.Size = New System.Drawing.Size(731, 561)
        Me.RibbonControl1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonControl1.TabGroupHeight = 14
        Me.RibbonControl1.TabIndex = 0
        Me.RibbonControl1.Text = "RibbonControl1"
        'DataGridViewX1
        Me.DataGridViewX1.AllowUserToAddRows = False
        Me.DataGridViewX1.AllowUserToDeleteRows = False
        Me.DataGridViewX1.AllowUserToOrderColumns = True
        Me.DataGridViewX1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridViewX1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridViewX1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridViewX1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewX1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewX1.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGridViewX1.Location = New System.Drawing.Point(7, 72)
        Me.DataGridViewX1.Name = "DataGridViewX1"
        Me.DataGridViewX1.ReadOnly = True
        Me.DataGridViewX1.RowTemplate.Height = 23
        Me.DataGridViewX1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewX1.Size = New System.Drawing.Size(716, 196)
        Me.DataGridViewX1.TabIndex = 1
        'LabelX1
        Me.LabelX1.Location = New System.Drawing.Point(16, 37)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(80, 23)
        Me.LabelX1.TabIndex = 1
        Me.LabelX1.Text = "查询房源信息"
        'TextBoxX1
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Location = New System.Drawing.Point(102, 37)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX1.TabIndex = 1
        Me.TextBoxX1.WatermarkText = "请输入关键字"
        'ButtonX1
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Image = Global.房产中介管理系统.My.Resources.Resources.zoom
        Me.ButtonX1.Location = New System.Drawing.Point(208, 37)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Shape = New DevComponents.DotNetBar.RoundRectangleShapeDescriptor(2)
        Me.ButtonX1.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX1.TabIndex = 1
        Me.ButtonX1.Text = "查询"
        'TabControl1
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TabControl1.CanReorderTabs = True
        Me.TabControl1.Controls.Add(Me.TabControlPanel1)
        Me.TabControl1.Controls.Add(Me.TabControlPanel2)
        Me.TabControl1.Controls.Add(Me.TabControlPanel5)
        Me.TabControl1.Controls.Add(Me.TabControlPanel4)
        Me.TabControl1.Controls.Add(Me.TabControlPanel3)
        Me.TabControl1.Location = New System.Drawing.Point(8, 274)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabFont = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabControl1.SelectedTabIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(715, 216)
        Me.TabControl1.Style = DevComponents.DotNetBar.eTabStripStyle.Office2007Document
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabControl1.Tabs.Add(Me.TabItem1)
        Me.TabControl1.Tabs.Add(Me.TabItem2)
        Me.TabControl1.Tabs.Add(Me.TabItem3)
        Me.TabControl1.Tabs.Add(Me.TabItem4)
        Me.TabControl1.Tabs.Add(Me.TabItem5)
        Me.TabControl1.Text = "TabControl1"
        'TabControlPanel5
        Me.TabControlPanel5.Controls.Add(Me.CheckBoxX7)
        Me.TabControlPanel5.Controls.Add(Me.PanelEx1)
        Me.TabControlPanel5.Controls.Add(Me.TextBoxX3)
        Me.TabControlPanel5.Controls.Add(Me.TextBoxX4)
        Me.TabControlPanel5.Controls.Add(Me.LabelX33)
        Me.TabControlPanel5.Controls.Add(Me.LabelX34)
        Me.TabControlPanel5.Controls.Add(Me.LabelX35)
        Me.TabControlPanel5.Controls.Add(Me.TextBoxX5)
        Me.TabControlPanel5.Controls.Add(Me.LabelX36)
        Me.TabControlPanel5.Controls.Add(Me.TextBoxX6)
        Me.TabControlPanel5.Controls.Add(Me.LabelX37)
        Me.TabControlPanel5.Controls.Add(Me.TextBoxX7)
        Me.TabControlPanel5.Controls.Add(Me.LabelX38)
        Me.TabControlPanel5.Controls.Add(Me.LabelX39)
        Me.TabControlPanel5.Controls.Add(Me.TextBoxX8)
        Me.TabControlPanel5.Controls.Add(Me.LabelX40)
        Me.TabControlPanel5.Controls.Add(Me.LabelX24)
        Me.TabControlPanel5.Controls.Add(Me.LabelX23)
        Me.TabControlPanel5.Controls.Add(Me.LabelX22)
        Me.TabControlPanel5.Controls.Add(Me.PictureBox2)
        Me.TabControlPanel5.Controls.Add(Me.CheckBoxX3)
        Me.TabControlPanel5.Controls.Add(Me.CheckBoxX2)
        Me.TabControlPanel5.Controls.Add(Me.CheckBoxX1)
        Me.TabControlPanel5.Controls.Add(Me.TextBoxX15)
        Me.TabControlPanel5.Controls.Add(Me.TextBoxX14)
        Me.TabControlPanel5.Controls.Add(Me.LabelX32)
        Me.TabControlPanel5.Controls.Add(Me.LabelX31)
        Me.TabControlPanel5.Controls.Add(Me.LabelX30)
        Me.TabControlPanel5.Controls.Add(Me.TextBoxX20)
        Me.TabControlPanel5.Controls.Add(Me.LabelX29)
        Me.TabControlPanel5.Controls.Add(Me.TextBoxX19)
        Me.TabControlPanel5.Controls.Add(Me.LabelX28)
        Me.TabControlPanel5.Controls.Add(Me.TextBoxX18)
        Me.TabControlPanel5.Controls.Add(Me.LabelX27)
        Me.TabControlPanel5.Controls.Add(Me.LabelX26)
        Me.TabControlPanel5.Controls.Add(Me.TextBoxX17)
        Me.TabControlPanel5.Controls.Add(Me.LabelX25)
        Me.TabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel5.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel5.Name = "TabControlPanel5"
        Me.TabControlPanel5.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel5.Size = New System.Drawing.Size(715, 191)
        Me.TabControlPanel5.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel5.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel5.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel5.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel5.Style.GradientAngle = 90
        Me.TabControlPanel5.TabIndex = 5
        Me.TabControlPanel5.TabItem = Me.TabItem5
        'CheckBoxX7
        Me.CheckBoxX7.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX7.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX7.Checked = True
        Me.CheckBoxX7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxX7.CheckValue = "Y"
        Me.CheckBoxX7.Location = New System.Drawing.Point(242, 3)
        Me.CheckBoxX7.Name = "CheckBoxX7"
        Me.CheckBoxX7.Size = New System.Drawing.Size(75, 23)
        Me.CheckBoxX7.TabIndex = 66
        Me.CheckBoxX7.Text = "不修改"
        'PanelEx1
        Me.PanelEx1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.PanelEx1.Controls.Add(Me.CheckBoxX6)
        Me.PanelEx1.Controls.Add(Me.CheckBoxX5)
        Me.PanelEx1.Controls.Add(Me.CheckBoxX4)
        Me.PanelEx1.Location = New System.Drawing.Point(69, 112)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(318, 21)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Alpha = CType(0, Byte)
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.Transparent
        Me.PanelEx1.Style.BackColor2.Alpha = CType(0, Byte)
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.Transparent
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 65
        'CheckBoxX6
        Me.CheckBoxX6.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX6.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX6.Checked = True
        Me.CheckBoxX6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxX6.CheckValue = "Y"
        Me.CheckBoxX6.Enabled = False
        Me.CheckBoxX6.EnableMarkup = False
        Me.CheckBoxX6.Location = New System.Drawing.Point(2, 2)
        Me.CheckBoxX6.Name = "CheckBoxX6"
        Me.CheckBoxX6.Size = New System.Drawing.Size(55, 23)
        Me.CheckBoxX6.TabIndex = 33
        Me.CheckBoxX6.Text = "出租"
        'CheckBoxX5
        Me.CheckBoxX5.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX5.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX5.Enabled = False
        Me.CheckBoxX5.EnableMarkup = False
        Me.CheckBoxX5.Location = New System.Drawing.Point(63, 2)
        Me.CheckBoxX5.Name = "CheckBoxX5"
        Me.CheckBoxX5.Size = New System.Drawing.Size(48, 23)
        Me.CheckBoxX5.TabIndex = 34
        Me.CheckBoxX5.Text = "出售"
        'CheckBoxX4
        Me.CheckBoxX4.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX4.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX4.Enabled = False
        Me.CheckBoxX4.EnableMarkup = False
        Me.CheckBoxX4.Location = New System.Drawing.Point(117, 2)
        Me.CheckBoxX4.Name = "CheckBoxX4"
        Me.CheckBoxX4.Size = New System.Drawing.Size(52, 23)
        Me.CheckBoxX4.TabIndex = 35
        Me.CheckBoxX4.Text = "租售"
        'TextBoxX3
        Me.TextBoxX3.Border.Class = "TextBoxBorder"
        Me.TextBoxX3.Location = New System.Drawing.Point(528, 166)
        Me.TextBoxX3.Name = "TextBoxX3"
        Me.TextBoxX3.ReadOnly = True
        Me.TextBoxX3.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX3.TabIndex = 64
        'TextBoxX4
        Me.TextBoxX4.BackColor = System.Drawing.Color.White
        Me.TextBoxX4.Border.Class = "TextBoxBorder"
        Me.TextBoxX4.Location = New System.Drawing.Point(528, 139)
        Me.TextBoxX4.Name = "TextBoxX4"
        Me.TextBoxX4.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX4.TabIndex = 63
        'LabelX33
        Me.LabelX33.BackColor = System.Drawing.Color.Transparent
        Me.LabelX33.Location = New System.Drawing.Point(447, 163)
        Me.LabelX33.Name = "LabelX33"
        Me.LabelX33.Size = New System.Drawing.Size(75, 23)
        Me.LabelX33.TabIndex = 62
        Me.LabelX33.Text = "售底价"
        'LabelX34
        Me.LabelX34.BackColor = System.Drawing.Color.Transparent
        Me.LabelX34.Location = New System.Drawing.Point(447, 137)
        Me.LabelX34.Name = "LabelX34"
        Me.LabelX34.Size = New System.Drawing.Size(75, 23)
        Me.LabelX34.TabIndex = 61
        Me.LabelX34.Text = "租底价"
        'LabelX35
        Me.LabelX35.BackColor = System.Drawing.Color.Transparent
        Me.LabelX35.Location = New System.Drawing.Point(396, 139)
        Me.LabelX35.Name = "LabelX35"
        Me.LabelX35.Size = New System.Drawing.Size(45, 23)
        Me.LabelX35.TabIndex = 60
        Me.LabelX35.Text = "元/月"
        'TextBoxX5
        Me.TextBoxX5.Border.Class = "TextBoxBorder"
        Me.TextBoxX5.Location = New System.Drawing.Point(290, 166)
        Me.TextBoxX5.Name = "TextBoxX5"
        Me.TextBoxX5.ReadOnly = True
        Me.TextBoxX5.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX5.TabIndex = 59
        'LabelX36
        Me.LabelX36.BackColor = System.Drawing.Color.Transparent
        Me.LabelX36.Location = New System.Drawing.Point(209, 163)
        Me.LabelX36.Name = "LabelX36"
        Me.LabelX36.Size = New System.Drawing.Size(75, 23)
        Me.LabelX36.TabIndex = 58
        Me.LabelX36.Text = "售总价"
        'TextBoxX6
        Me.TextBoxX6.Border.Class = "TextBoxBorder"
        Me.TextBoxX6.Location = New System.Drawing.Point(69, 164)
        Me.TextBoxX6.Name = "TextBoxX6"
        Me.TextBoxX6.ReadOnly = True
        Me.TextBoxX6.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX6.TabIndex = 57
        'LabelX37
        Me.LabelX37.BackColor = System.Drawing.Color.Transparent
        Me.LabelX37.Location = New System.Drawing.Point(8, 162)
        Me.LabelX37.Name = "LabelX37"
        Me.LabelX37.Size = New System.Drawing.Size(55, 23)
        Me.LabelX37.TabIndex = 56
        Me.LabelX37.Text = "售单价"
        'TextBoxX7
        Me.TextBoxX7.BackColor = System.Drawing.Color.White
        Me.TextBoxX7.Border.Class = "TextBoxBorder"
        Me.TextBoxX7.Location = New System.Drawing.Point(290, 139)
        Me.TextBoxX7.Name = "TextBoxX7"
        Me.TextBoxX7.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX7.TabIndex = 55
        'LabelX38
        Me.LabelX38.BackColor = System.Drawing.Color.Transparent
        Me.LabelX38.Location = New System.Drawing.Point(209, 137)
        Me.LabelX38.Name = "LabelX38"
        Me.LabelX38.Size = New System.Drawing.Size(75, 23)
        Me.LabelX38.TabIndex = 54
        Me.LabelX38.Text = "租总价"
        'LabelX39
        Me.LabelX39.BackColor = System.Drawing.Color.Transparent
        Me.LabelX39.Location = New System.Drawing.Point(175, 137)
        Me.LabelX39.Name = "LabelX39"
        Me.LabelX39.Size = New System.Drawing.Size(28, 23)
        Me.LabelX39.TabIndex = 53
        Me.LabelX39.Text = "m<font style=""font-size:8px"">2</font>"
        'TextBoxX8
        Me.TextBoxX8.BackColor = System.Drawing.Color.White
        Me.TextBoxX8.Border.Class = "TextBoxBorder"
        Me.TextBoxX8.Location = New System.Drawing.Point(69, 137)
        Me.TextBoxX8.Name = "TextBoxX8"
        Me.TextBoxX8.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX8.TabIndex = 52
        'LabelX40
        Me.LabelX40.BackColor = System.Drawing.Color.Transparent
        Me.LabelX40.Location = New System.Drawing.Point(8, 137)
        Me.LabelX40.Name = "LabelX40"
        Me.LabelX40.Size = New System.Drawing.Size(55, 23)
        Me.LabelX40.TabIndex = 51
        Me.LabelX40.Text = "租单价"
        'LabelX24
        Me.LabelX24.BackColor = System.Drawing.Color.Transparent
        Me.LabelX24.Location = New System.Drawing.Point(8, 4)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(55, 23)
        Me.LabelX24.TabIndex = 36
        Me.LabelX24.Text = "房源类型"
        'LabelX23
        Me.LabelX23.BackColor = System.Drawing.Color.Transparent
        Me.LabelX23.Location = New System.Drawing.Point(8, 116)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(75, 23)
        Me.LabelX23.TabIndex = 32
        Me.LabelX23.Text = "房源类型"
        'LabelX22
        Me.LabelX22.BackColor = System.Drawing.Color.Transparent
        Me.LabelX22.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelX22.Location = New System.Drawing.Point(8, 96)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(91, 14)
        Me.LabelX22.TabIndex = 31
        Me.LabelX22.Text = "原记录备用参考"
        'PictureBox2
        Me.PictureBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackgroundImage = Global.房产中介管理系统.My.Resources.Resources.lin
        Me.PictureBox2.Location = New System.Drawing.Point(4, 88)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(706, 2)
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        'CheckBoxX3
        Me.CheckBoxX3.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX3.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX3.Location = New System.Drawing.Point(184, 4)
        Me.CheckBoxX3.Name = "CheckBoxX3"
        Me.CheckBoxX3.Size = New System.Drawing.Size(52, 23)
        Me.CheckBoxX3.TabIndex = 30
        Me.CheckBoxX3.Text = "租售"
        'CheckBoxX2
        Me.CheckBoxX2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX2.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX2.Location = New System.Drawing.Point(130, 4)
        Me.CheckBoxX2.Name = "CheckBoxX2"
        Me.CheckBoxX2.Size = New System.Drawing.Size(48, 23)
        Me.CheckBoxX2.TabIndex = 29
        Me.CheckBoxX2.Text = "出售"
        'CheckBoxX1
        Me.CheckBoxX1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBoxX1.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.CheckBoxX1.Location = New System.Drawing.Point(69, 4)
        Me.CheckBoxX1.Name = "CheckBoxX1"
        Me.CheckBoxX1.Size = New System.Drawing.Size(55, 23)
        Me.CheckBoxX1.TabIndex = 28
        Me.CheckBoxX1.Text = "出租"
        'TextBoxX15
        Me.TextBoxX15.Border.Class = "TextBoxBorder"
        Me.TextBoxX15.Location = New System.Drawing.Point(528, 61)
        Me.TextBoxX15.Name = "TextBoxX15"
        Me.TextBoxX15.ReadOnly = True
        Me.TextBoxX15.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX15.TabIndex = 27
        'TextBoxX14
        Me.TextBoxX14.Border.Class = "TextBoxBorder"
        Me.TextBoxX14.Location = New System.Drawing.Point(528, 34)
        Me.TextBoxX14.Name = "TextBoxX14"
        Me.TextBoxX14.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX14.TabIndex = 26
        'LabelX32
        Me.LabelX32.BackColor = System.Drawing.Color.Transparent
        Me.LabelX32.Location = New System.Drawing.Point(447, 58)
        Me.LabelX32.Name = "LabelX32"
        Me.LabelX32.Size = New System.Drawing.Size(75, 23)
        Me.LabelX32.TabIndex = 25
        Me.LabelX32.Text = "售底价"
        'LabelX31
        Me.LabelX31.BackColor = System.Drawing.Color.Transparent
        Me.LabelX31.Location = New System.Drawing.Point(447, 32)
        Me.LabelX31.Name = "LabelX31"
        Me.LabelX31.Size = New System.Drawing.Size(75, 23)
        Me.LabelX31.TabIndex = 24
        Me.LabelX31.Text = "租底价"
        'LabelX30
        Me.LabelX30.BackColor = System.Drawing.Color.Transparent
        Me.LabelX30.Location = New System.Drawing.Point(396, 34)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(45, 23)
        Me.LabelX30.TabIndex = 23
        Me.LabelX30.Text = "元/月"
        'TextBoxX20
        Me.TextBoxX20.Border.Class = "TextBoxBorder"
        Me.TextBoxX20.Location = New System.Drawing.Point(290, 61)
        Me.TextBoxX20.Name = "TextBoxX20"
        Me.TextBoxX20.ReadOnly = True
        Me.TextBoxX20.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX20.TabIndex = 22
        'LabelX29
        Me.LabelX29.BackColor = System.Drawing.Color.Transparent
        Me.LabelX29.Location = New System.Drawing.Point(209, 58)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(75, 23)
        Me.LabelX29.TabIndex = 21
        Me.LabelX29.Text = "售总价"
        'TextBoxX19
        Me.TextBoxX19.Border.Class = "TextBoxBorder"
        Me.TextBoxX19.Location = New System.Drawing.Point(69, 59)
        Me.TextBoxX19.Name = "TextBoxX19"
        Me.TextBoxX19.ReadOnly = True
        Me.TextBoxX19.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX19.TabIndex = 20
        'LabelX28
        Me.LabelX28.BackColor = System.Drawing.Color.Transparent
        Me.LabelX28.Location = New System.Drawing.Point(8, 57)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(55, 23)
        Me.LabelX28.TabIndex = 19
        Me.LabelX28.Text = "售单价"
        'TextBoxX18
        Me.TextBoxX18.Border.Class = "TextBoxBorder"
        Me.TextBoxX18.Location = New System.Drawing.Point(290, 34)
        Me.TextBoxX18.Name = "TextBoxX18"
        Me.TextBoxX18.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX18.TabIndex = 18
        'LabelX27
        Me.LabelX27.BackColor = System.Drawing.Color.Transparent
        Me.LabelX27.Location = New System.Drawing.Point(209, 32)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(75, 23)
        Me.LabelX27.TabIndex = 17
        Me.LabelX27.Text = "租总价"
        'LabelX26
        Me.LabelX26.BackColor = System.Drawing.Color.Transparent
        Me.LabelX26.Location = New System.Drawing.Point(175, 32)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(28, 23)
        Me.LabelX26.TabIndex = 16
        Me.LabelX26.Text = "m<font style=""font-size:8px"">2</font>"
        'TextBoxX17
        Me.TextBoxX17.Border.Class = "TextBoxBorder"
        Me.TextBoxX17.Location = New System.Drawing.Point(69, 32)
        Me.TextBoxX17.Name = "TextBoxX17"
        Me.TextBoxX17.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX17.TabIndex = 15
        'LabelX25
        Me.LabelX25.BackColor = System.Drawing.Color.Transparent
        Me.LabelX25.Location = New System.Drawing.Point(8, 32)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(55, 23)
        Me.LabelX25.TabIndex = 14
        Me.LabelX25.Text = "租单价"
        'TabItem5
        Me.TabItem5.AttachedControl = Me.TabControlPanel5
        Me.TabItem5.Name = "TabItem5"
        Me.TabItem5.Text = "租售信息"
        'TabControlPanel4
        Me.TabControlPanel4.Controls.Add(Me.TextBoxX28)
        Me.TabControlPanel4.Controls.Add(Me.TextBoxX27)
        Me.TabControlPanel4.Controls.Add(Me.TextBoxX26)
        Me.TabControlPanel4.Controls.Add(Me.TextBoxX25)
        Me.TabControlPanel4.Controls.Add(Me.LabelX21)
        Me.TabControlPanel4.Controls.Add(Me.LabelX20)
        Me.TabControlPanel4.Controls.Add(Me.LabelX19)
        Me.TabControlPanel4.Controls.Add(Me.LabelX18)
        Me.TabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel4.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel4.Name = "TabControlPanel4"
        Me.TabControlPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel4.Size = New System.Drawing.Size(715, 191)
        Me.TabControlPanel4.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel4.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel4.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel4.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel4.Style.GradientAngle = 90
        Me.TabControlPanel4.TabIndex = 4
        Me.TabControlPanel4.TabItem = Me.TabItem4
        'TextBoxX28
        Me.TextBoxX28.Border.Class = "TextBoxBorder"
        Me.TextBoxX28.Location = New System.Drawing.Point(80, 95)
        Me.TextBoxX28.Name = "TextBoxX28"
        Me.TextBoxX28.Size = New System.Drawing.Size(539, 21)
        Me.TextBoxX28.TabIndex = 7
        'TextBoxX27
        Me.TextBoxX27.Border.Class = "TextBoxBorder"
        Me.TextBoxX27.Location = New System.Drawing.Point(80, 66)
        Me.TextBoxX27.Name = "TextBoxX27"
        Me.TextBoxX27.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX27.TabIndex = 6
        'TextBoxX26
        Me.TextBoxX26.Border.Class = "TextBoxBorder"
        Me.TextBoxX26.Location = New System.Drawing.Point(80, 37)
        Me.TextBoxX26.Name = "TextBoxX26"
        Me.TextBoxX26.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX26.TabIndex = 5
        'TextBoxX25
        Me.TextBoxX25.Border.Class = "TextBoxBorder"
        Me.TextBoxX25.Location = New System.Drawing.Point(80, 6)
        Me.TextBoxX25.Name = "TextBoxX25"
        Me.TextBoxX25.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX25.TabIndex = 4
        'LabelX21
        Me.LabelX21.BackColor = System.Drawing.Color.Transparent
        Me.LabelX21.Location = New System.Drawing.Point(8, 91)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(75, 23)
        Me.LabelX21.TabIndex = 3
        Me.LabelX21.Text = "业主说明"
        'LabelX20
        Me.LabelX20.BackColor = System.Drawing.Color.Transparent
        Me.LabelX20.Location = New System.Drawing.Point(8, 62)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(75, 23)
        Me.LabelX20.TabIndex = 2
        Me.LabelX20.Text = "手机号码"
        'LabelX19
        Me.LabelX19.BackColor = System.Drawing.Color.Transparent
        Me.LabelX19.Location = New System.Drawing.Point(8, 33)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(75, 23)
        Me.LabelX19.TabIndex = 1
        Me.LabelX19.Text = "联系电话"
        'LabelX18
        Me.LabelX18.BackColor = System.Drawing.Color.Transparent
        Me.LabelX18.Location = New System.Drawing.Point(8, 4)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(75, 23)
        Me.LabelX18.TabIndex = 0
        Me.LabelX18.Text = "业主姓名"
        'TabItem4
        Me.TabItem4.AttachedControl = Me.TabControlPanel4
        Me.TabItem4.Name = "TabItem4"
        Me.TabItem4.Text = "保密信息"
        'TabControlPanel3
        Me.TabControlPanel3.Controls.Add(Me.TextBoxX2)
        Me.TabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel3.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel3.Name = "TabControlPanel3"
        Me.TabControlPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel3.Size = New System.Drawing.Size(715, 191)
        Me.TabControlPanel3.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel3.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel3.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel3.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel3.Style.GradientAngle = 90
        Me.TabControlPanel3.TabIndex = 3
        Me.TabControlPanel3.TabItem = Me.TabItem3
        'TextBoxX2
        Me.TextBoxX2.Border.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxX2.Border.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxX2.Border.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxX2.Border.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.TextBoxX2.Border.Class = "TextBoxBorder"
        Me.TextBoxX2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxX2.Location = New System.Drawing.Point(1, 1)
        Me.TextBoxX2.Multiline = True
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TextBoxX2.Size = New System.Drawing.Size(713, 189)
        Me.TextBoxX2.TabIndex = 0
        'TabItem3
        Me.TabItem3.AttachedControl = Me.TabControlPanel3
        Me.TabItem3.Name = "TabItem3"
        Me.TabItem3.Text = "房源详细信息"
        'TabControlPanel2
        Me.TabControlPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.TabControlPanel2.Controls.Add(Me.ComboBoxEx7)
        Me.TabControlPanel2.Controls.Add(Me.ComboBoxEx6)
        Me.TabControlPanel2.Controls.Add(Me.ComboBoxEx5)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX23)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX22)
        Me.TabControlPanel2.Controls.Add(Me.ComboBoxEx4)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX16)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX13)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX12)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX11)
        Me.TabControlPanel2.Controls.Add(Me.LabelX41)
        Me.TabControlPanel2.Controls.Add(Me.f3)
        Me.TabControlPanel2.Controls.Add(Me.LabelX42)
        Me.TabControlPanel2.Controls.Add(Me.f2)
        Me.TabControlPanel2.Controls.Add(Me.LabelX43)
        Me.TabControlPanel2.Controls.Add(Me.f1)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX10)
        Me.TabControlPanel2.Controls.Add(Me.ComboBoxEx3)
        Me.TabControlPanel2.Controls.Add(Me.LabelX17)
        Me.TabControlPanel2.Controls.Add(Me.LabelX16)
        Me.TabControlPanel2.Controls.Add(Me.LabelX15)
        Me.TabControlPanel2.Controls.Add(Me.LabelX14)
        Me.TabControlPanel2.Controls.Add(Me.LabelX13)
        Me.TabControlPanel2.Controls.Add(Me.LabelX12)
        Me.TabControlPanel2.Controls.Add(Me.LabelX11)
        Me.TabControlPanel2.Controls.Add(Me.LabelX10)
        Me.TabControlPanel2.Controls.Add(Me.LabelX9)
        Me.TabControlPanel2.Controls.Add(Me.LabelX8)
        Me.TabControlPanel2.Controls.Add(Me.LabelX7)
        Me.TabControlPanel2.Controls.Add(Me.LabelX6)
        Me.TabControlPanel2.Controls.Add(Me.LabelX5)
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(715, 191)
        Me.TabControlPanel2.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel2.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel2.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel2.Style.GradientAngle = 90
        Me.TabControlPanel2.TabIndex = 2
        Me.TabControlPanel2.TabItem = Me.TabItem2
        'ComboBoxEx7
        Me.ComboBoxEx7.DisplayMember = "Text"
        Me.ComboBoxEx7.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxEx7.FormattingEnabled = True
        Me.ComboBoxEx7.ItemHeight = 15
        Me.ComboBoxEx7.Location = New System.Drawing.Point(508, 60)
        Me.ComboBoxEx7.Name = "ComboBoxEx7"
        Me.ComboBoxEx7.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxEx7.TabIndex = 84
        'ComboBoxEx6
        Me.ComboBoxEx6.DisplayMember = "Text"
        Me.ComboBoxEx6.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxEx6.FormattingEnabled = True
        Me.ComboBoxEx6.ItemHeight = 15
        Me.ComboBoxEx6.Location = New System.Drawing.Point(297, 61)
        Me.ComboBoxEx6.Name = "ComboBoxEx6"
        Me.ComboBoxEx6.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxEx6.TabIndex = 83
        'ComboBoxEx5
        Me.ComboBoxEx5.DisplayMember = "Text"
        Me.ComboBoxEx5.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxEx5.FormattingEnabled = True
        Me.ComboBoxEx5.ItemHeight = 15
        Me.ComboBoxEx5.Location = New System.Drawing.Point(73, 33)
        Me.ComboBoxEx5.Name = "ComboBoxEx5"
        Me.ComboBoxEx5.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxEx5.TabIndex = 82
        'TextBoxX23
        Me.TextBoxX23.Border.Class = "TextBoxBorder"
        Me.TextBoxX23.Location = New System.Drawing.Point(508, 33)
        Me.TextBoxX23.Name = "TextBoxX23"
        Me.TextBoxX23.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX23.TabIndex = 80
        'TextBoxX22
        Me.TextBoxX22.Border.Class = "TextBoxBorder"
        Me.TextBoxX22.Location = New System.Drawing.Point(508, 6)
        Me.TextBoxX22.Name = "TextBoxX22"
        Me.TextBoxX22.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX22.TabIndex = 79
        'ComboBoxEx4
        Me.ComboBoxEx4.DisplayMember = "Text"
        Me.ComboBoxEx4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxEx4.FormattingEnabled = True
        Me.ComboBoxEx4.ItemHeight = 15
        Me.ComboBoxEx4.Location = New System.Drawing.Point(297, 87)
        Me.ComboBoxEx4.Name = "ComboBoxEx4"
        Me.ComboBoxEx4.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxEx4.TabIndex = 78
        'TextBoxX16
        Me.TextBoxX16.Border.Class = "TextBoxBorder"
        Me.TextBoxX16.Location = New System.Drawing.Point(297, 33)
        Me.TextBoxX16.Name = "TextBoxX16"
        Me.TextBoxX16.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX16.TabIndex = 76
        'TextBoxX13
        Me.TextBoxX13.Border.Class = "TextBoxBorder"
        Me.TextBoxX13.Location = New System.Drawing.Point(297, 6)
        Me.TextBoxX13.Name = "TextBoxX13"
        Me.TextBoxX13.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX13.TabIndex = 75
        'TextBoxX12
        Me.TextBoxX12.Border.Class = "TextBoxBorder"
        Me.TextBoxX12.Location = New System.Drawing.Point(73, 149)
        Me.TextBoxX12.Name = "TextBoxX12"
        Me.TextBoxX12.Size = New System.Drawing.Size(535, 21)
        Me.TextBoxX12.TabIndex = 74
        'TextBoxX11
        Me.TextBoxX11.Border.Class = "TextBoxBorder"
        Me.TextBoxX11.Location = New System.Drawing.Point(73, 120)
        Me.TextBoxX11.Name = "TextBoxX11"
        Me.TextBoxX11.Size = New System.Drawing.Size(535, 21)
        Me.TextBoxX11.TabIndex = 73
        'LabelX41
        Me.LabelX41.BackColor = System.Drawing.Color.Transparent
        Me.LabelX41.Location = New System.Drawing.Point(212, 91)
        Me.LabelX41.Name = "LabelX41"
        Me.LabelX41.Size = New System.Drawing.Size(14, 23)
        Me.LabelX41.TabIndex = 72
        Me.LabelX41.Text = "卫"
        'f3
        Me.f3.Border.Class = "TextBoxBorder"
        Me.f3.Location = New System.Drawing.Point(179, 91)
        Me.f3.Name = "f3"
        Me.f3.Size = New System.Drawing.Size(27, 21)
        Me.f3.TabIndex = 71
        'LabelX42
        Me.LabelX42.BackColor = System.Drawing.Color.Transparent
        Me.LabelX42.Location = New System.Drawing.Point(160, 91)
        Me.LabelX42.Name = "LabelX42"
        Me.LabelX42.Size = New System.Drawing.Size(13, 23)
        Me.LabelX42.TabIndex = 70
        Me.LabelX42.Text = "厅"
        'f2
        Me.f2.Border.Class = "TextBoxBorder"
        Me.f2.Location = New System.Drawing.Point(129, 91)
        Me.f2.Name = "f2"
        Me.f2.Size = New System.Drawing.Size(27, 21)
        Me.f2.TabIndex = 69
        'LabelX43
        Me.LabelX43.BackColor = System.Drawing.Color.Transparent
        Me.LabelX43.Location = New System.Drawing.Point(107, 91)
        Me.LabelX43.Name = "LabelX43"
        Me.LabelX43.Size = New System.Drawing.Size(16, 23)
        Me.LabelX43.TabIndex = 68
        Me.LabelX43.Text = "房"
        'f1
        Me.f1.Border.Class = "TextBoxBorder"
        Me.f1.Location = New System.Drawing.Point(73, 91)
        Me.f1.Name = "f1"
        Me.f1.Size = New System.Drawing.Size(28, 21)
        Me.f1.TabIndex = 67
        'TextBoxX10
        Me.TextBoxX10.Border.Class = "TextBoxBorder"
        Me.TextBoxX10.Location = New System.Drawing.Point(73, 60)
        Me.TextBoxX10.Name = "TextBoxX10"
        Me.TextBoxX10.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX10.TabIndex = 66
        'ComboBoxEx3
        Me.ComboBoxEx3.DisplayMember = "Text"
        Me.ComboBoxEx3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxEx3.FormattingEnabled = True
        Me.ComboBoxEx3.ItemHeight = 15
        Me.ComboBoxEx3.Location = New System.Drawing.Point(73, 6)
        Me.ComboBoxEx3.Name = "ComboBoxEx3"
        Me.ComboBoxEx3.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxEx3.TabIndex = 13
        'LabelX17
        Me.LabelX17.BackColor = System.Drawing.Color.Transparent
        Me.LabelX17.Location = New System.Drawing.Point(9, 149)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(58, 23)
        Me.LabelX17.TabIndex = 12
        Me.LabelX17.Text = "配备设施"
        'LabelX16
        Me.LabelX16.BackColor = System.Drawing.Color.Transparent
        Me.LabelX16.Location = New System.Drawing.Point(9, 120)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(58, 23)
        Me.LabelX16.TabIndex = 11
        Me.LabelX16.Text = "具体地址"
        'LabelX15
        Me.LabelX15.BackColor = System.Drawing.Color.Transparent
        Me.LabelX15.Location = New System.Drawing.Point(232, 91)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(59, 23)
        Me.LabelX15.TabIndex = 10
        Me.LabelX15.Text = "户型"
        'LabelX14
        Me.LabelX14.BackColor = System.Drawing.Color.Transparent
        Me.LabelX14.Location = New System.Drawing.Point(9, 91)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(58, 23)
        Me.LabelX14.TabIndex = 9
        Me.LabelX14.Text = "房屋结构"
        'LabelX13
        Me.LabelX13.BackColor = System.Drawing.Color.Transparent
        Me.LabelX13.Location = New System.Drawing.Point(444, 62)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(59, 23)
        Me.LabelX13.TabIndex = 8
        Me.LabelX13.Text = "产权"
        'LabelX12
        Me.LabelX12.BackColor = System.Drawing.Color.Transparent
        Me.LabelX12.Location = New System.Drawing.Point(232, 62)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(59, 23)
        Me.LabelX12.TabIndex = 7
        Me.LabelX12.Text = "装修标准"
        'LabelX11
        Me.LabelX11.BackColor = System.Drawing.Color.Transparent
        Me.LabelX11.Location = New System.Drawing.Point(9, 62)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(58, 23)
        Me.LabelX11.TabIndex = 6
        Me.LabelX11.Text = "建房年代"
        'LabelX10
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        Me.LabelX10.Location = New System.Drawing.Point(444, 33)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(59, 23)
        Me.LabelX10.TabIndex = 5
        Me.LabelX10.Text = "楼层总数"
        'LabelX9
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        Me.LabelX9.Location = New System.Drawing.Point(232, 33)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(59, 23)
        Me.LabelX9.TabIndex = 4
        Me.LabelX9.Text = "所在楼层"
        'LabelX8
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        Me.LabelX8.Location = New System.Drawing.Point(9, 33)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(58, 23)
        Me.LabelX8.TabIndex = 3
        Me.LabelX8.Text = "房屋类型"
        'LabelX7
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        Me.LabelX7.Location = New System.Drawing.Point(444, 4)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(59, 23)
        Me.LabelX7.TabIndex = 2
        Me.LabelX7.Text = "房屋价格"
        'LabelX6
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        Me.LabelX6.Location = New System.Drawing.Point(232, 4)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(59, 23)
        Me.LabelX6.TabIndex = 1
        Me.LabelX6.Text = "房屋面积"
        'LabelX5
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        Me.LabelX5.Location = New System.Drawing.Point(8, 4)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(59, 23)
        Me.LabelX5.TabIndex = 0
        Me.LabelX5.Text = "所在城区"
        'TabItem2
        Me.TabItem2.AttachedControl = Me.TabControlPanel2
        Me.TabItem2.Name = "TabItem2"
        Me.TabItem2.Text = "房源情况"
        'TabControlPanel1
        Me.TabControlPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.TabControlPanel1.Controls.Add(Me.TextBoxX21)
        Me.TabControlPanel1.Controls.Add(Me.LabelX44)
        Me.TabControlPanel1.Controls.Add(Me.ComboBoxEx2)
        Me.TabControlPanel1.Controls.Add(Me.ComboBoxEx1)
        Me.TabControlPanel1.Controls.Add(Me.TextBoxX9)
        Me.TabControlPanel1.Controls.Add(Me.LabelX4)
        Me.TabControlPanel1.Controls.Add(Me.LabelX3)
        Me.TabControlPanel1.Controls.Add(Me.LabelX2)
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 25)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(715, 191)
        Me.TabControlPanel1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(157, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TabControlPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(146, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.TabControlPanel1.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Right) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel1.Style.GradientAngle = 90
        Me.TabControlPanel1.TabIndex = 1
        Me.TabControlPanel1.TabItem = Me.TabItem1
        'ComboBoxEx2
        Me.ComboBoxEx2.DisplayMember = "Text"
        Me.ComboBoxEx2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxEx2.FormattingEnabled = True
        Me.ComboBoxEx2.ItemHeight = 15
        Me.ComboBoxEx2.Location = New System.Drawing.Point(89, 84)
        Me.ComboBoxEx2.Name = "ComboBoxEx2"
        Me.ComboBoxEx2.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxEx2.TabIndex = 5
        'ComboBoxEx1
        Me.ComboBoxEx1.DisplayMember = "Text"
        Me.ComboBoxEx1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ComboBoxEx1.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.ComboBoxEx1.FormattingEnabled = True
        Me.ComboBoxEx1.ItemHeight = 15
        Me.ComboBoxEx1.Location = New System.Drawing.Point(89, 57)
        Me.ComboBoxEx1.Name = "ComboBoxEx1"
        Me.ComboBoxEx1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBoxEx1.TabIndex = 4
        'TextBoxX9
        Me.TextBoxX9.Border.Class = "TextBoxBorder"
        Me.TextBoxX9.Location = New System.Drawing.Point(89, 4)
        Me.TextBoxX9.Name = "TextBoxX9"
        Me.TextBoxX9.ReadOnly = True
        Me.TextBoxX9.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX9.TabIndex = 3
        'LabelX4
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        Me.LabelX4.Location = New System.Drawing.Point(9, 88)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(75, 23)
        Me.LabelX4.TabIndex = 2
        Me.LabelX4.Text = "当前状态"
        'LabelX3
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        Me.LabelX3.Location = New System.Drawing.Point(9, 59)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(75, 23)
        Me.LabelX3.TabIndex = 1
        Me.LabelX3.Text = "房屋来源"
        'LabelX2
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        Me.LabelX2.Location = New System.Drawing.Point(9, 4)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(75, 23)
        Me.LabelX2.TabIndex = 0
        Me.LabelX2.Text = "房源编号"
        'TabItem1
        Me.TabItem1.AttachedControl = Me.TabControlPanel1
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.Text = "基础信息"
        'ButtonX2
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Location = New System.Drawing.Point(7, 496)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX2.TabIndex = 1
        Me.ButtonX2.Text = "保存"
        'ButtonX3
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX3.Location = New System.Drawing.Point(88, 496)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX3.TabIndex = 1
        Me.ButtonX3.Text = "删除记录"
        'PictureBox1
        Me.PictureBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackgroundImage = Global.房产中介管理系统.My.Resources.Resources.lin
        Me.PictureBox1.Location = New System.Drawing.Point(4, 66)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(724, 2)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        'LabelX44
        Me.LabelX44.BackColor = System.Drawing.Color.Transparent
        Me.LabelX44.Location = New System.Drawing.Point(9, 30)
        Me.LabelX44.Name = "LabelX44"
        Me.LabelX44.Size = New System.Drawing.Size(75, 23)
        Me.LabelX44.TabIndex = 6
        Me.LabelX44.Text = "物业名称"
        'TextBoxX21
        Me.TextBoxX21.Border.Class = "TextBoxBorder"
        Me.TextBoxX21.Location = New System.Drawing.Point(89, 30)
        Me.TextBoxX21.Name = "TextBoxX21"
        Me.TextBoxX21.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX21.TabIndex = 7
        '编辑房源
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(739, 564)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ButtonX3)
        Me.Controls.Add(Me.ButtonX2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.DataGridViewX1)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.TextBoxX1)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "编辑房源"
        Me.Text = "编辑房源"
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabControlPanel5.ResumeLayout(False)
        Me.PanelEx1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel4.ResumeLayout(False)
        Me.TabControlPanel3.ResumeLayout(False)
        Me.TabControlPanel2.ResumeLayout(False)
        Me.TabControlPanel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
