Partial Class 系统设定
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(系统设定))
        Me.TabControl1 = New DevComponents.DotNetBar.TabControl
        Me.TabControlPanel10 = New DevComponents.DotNetBar.TabControlPanel
        Me.GroupPanel19 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.TextBoxX28 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX29 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.ButtonX16 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX17 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX28 = New DevComponents.DotNetBar.LabelX
        Me.LabelX29 = New DevComponents.DotNetBar.LabelX
        Me.GroupPanel20 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.TextBoxX30 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.ButtonX18 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX30 = New DevComponents.DotNetBar.LabelX
        Me.ListViewEx10 = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.TabItem10 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.删除来源按钮 = New DevComponents.DotNetBar.ButtonX
        Me.编辑来源按钮 = New DevComponents.DotNetBar.ButtonX
        Me.TextBoxX3 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.添加来源按钮 = New DevComponents.DotNetBar.ButtonX
        Me.ListViewEx1 = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel9 = New DevComponents.DotNetBar.TabControlPanel
        Me.GroupPanel17 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.TextBoxX25 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX26 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.ButtonX13 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX14 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX
        Me.LabelX26 = New DevComponents.DotNetBar.LabelX
        Me.GroupPanel18 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.TextBoxX27 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.ButtonX15 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX27 = New DevComponents.DotNetBar.LabelX
        Me.ListViewEx9 = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.TabItem9 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel8 = New DevComponents.DotNetBar.TabControlPanel
        Me.GroupPanel15 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.TextBoxX22 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX23 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.ButtonX10 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX11 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX
        Me.GroupPanel16 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.TextBoxX24 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.ButtonX12 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX
        Me.ListViewEx8 = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.TabItem8 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel7 = New DevComponents.DotNetBar.TabControlPanel
        Me.GroupPanel14 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.TextBoxX21 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX20 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.ButtonX9 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX8 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX
        Me.GroupPanel13 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.TextBoxX19 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.ButtonX7 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX
        Me.ListViewEx7 = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.TabItem7 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel5 = New DevComponents.DotNetBar.TabControlPanel
        Me.GroupPanel12 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX
        Me.TextBoxX18 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX17 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX
        Me.GroupPanel11 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.TextBoxX16 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX
        Me.ListViewEx6 = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.TabItem5 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel6 = New DevComponents.DotNetBar.TabControlPanel
        Me.GroupPanel10 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX
        Me.编辑装修按钮 = New DevComponents.DotNetBar.ButtonX
        Me.TextBoxX15 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX
        Me.TextBoxX14 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX
        Me.GroupPanel9 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.TextBoxX13 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.添加装修按钮 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX
        Me.ListViewEx5 = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.TabItem6 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel4 = New DevComponents.DotNetBar.TabControlPanel
        Me.GroupPanel8 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX
        Me.编辑类型按钮 = New DevComponents.DotNetBar.ButtonX
        Me.TextBoxX12 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX11 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX
        Me.GroupPanel7 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.TextBoxX10 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.添加类型按钮 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX
        Me.ListViewEx4 = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.TabItem4 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel3 = New DevComponents.DotNetBar.TabControlPanel
        Me.GroupPanel6 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.编辑区域按钮 = New DevComponents.DotNetBar.ButtonX
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX
        Me.TextBoxX9 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX8 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX
        Me.GroupPanel5 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.添加区域按钮 = New DevComponents.DotNetBar.ButtonX
        Me.TextBoxX7 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX
        Me.ListViewEx3 = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.TabItem3 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.删除状态按钮 = New DevComponents.DotNetBar.ButtonX
        Me.编辑状态按钮 = New DevComponents.DotNetBar.ButtonX
        Me.TextBoxX6 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX
        Me.TextBoxX5 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.添加状态按钮 = New DevComponents.DotNetBar.ButtonX
        Me.TextBoxX4 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX
        Me.ListViewEx2 = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.TabItem2 = New DevComponents.DotNetBar.TabItem(Me.components)
        Me.RibbonControl1 = New DevComponents.DotNetBar.RibbonControl
        Me.来源设定 = New DevComponents.DotNetBar.Command
        Me.状态设定 = New DevComponents.DotNetBar.Command
        Me.房屋区域 = New DevComponents.DotNetBar.Command
        Me.房屋类型 = New DevComponents.DotNetBar.Command
        Me.装修标准 = New DevComponents.DotNetBar.Command
        Me.户型 = New DevComponents.DotNetBar.Command
        Me.Command1 = New DevComponents.DotNetBar.Command
        Me.客户状态 = New DevComponents.DotNetBar.Command
        Me.物业类别 = New DevComponents.DotNetBar.Command
        Me.物业用途 = New DevComponents.DotNetBar.Command
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabControlPanel10.SuspendLayout()
        Me.GroupPanel19.SuspendLayout()
        Me.GroupPanel20.SuspendLayout()
        Me.TabControlPanel1.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        Me.TabControlPanel9.SuspendLayout()
        Me.GroupPanel17.SuspendLayout()
        Me.GroupPanel18.SuspendLayout()
        Me.TabControlPanel8.SuspendLayout()
        Me.GroupPanel15.SuspendLayout()
        Me.GroupPanel16.SuspendLayout()
        Me.TabControlPanel7.SuspendLayout()
        Me.GroupPanel14.SuspendLayout()
        Me.GroupPanel13.SuspendLayout()
        Me.TabControlPanel5.SuspendLayout()
        Me.GroupPanel12.SuspendLayout()
        Me.GroupPanel11.SuspendLayout()
        Me.TabControlPanel6.SuspendLayout()
        Me.GroupPanel10.SuspendLayout()
        Me.GroupPanel9.SuspendLayout()
        Me.TabControlPanel4.SuspendLayout()
        Me.GroupPanel8.SuspendLayout()
        Me.GroupPanel7.SuspendLayout()
        Me.TabControlPanel3.SuspendLayout()
        Me.GroupPanel6.SuspendLayout()
        Me.GroupPanel5.SuspendLayout()
        Me.TabControlPanel2.SuspendLayout()
        Me.GroupPanel4.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.TabControl1.CanReorderTabs = True
        Me.TabControl1.ColorScheme.TabBackground = System.Drawing.Color.Transparent
        Me.TabControl1.ColorScheme.TabBackground2 = System.Drawing.Color.White
        Me.TabControl1.ColorScheme.TabBorder = System.Drawing.Color.SteelBlue
        Me.TabControl1.ColorScheme.TabItemBackgroundColorBlend.AddRange(New DevComponents.DotNetBar.BackgroundColorBlend() {New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(249, Byte), Integer)), 0.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(248, Byte), Integer)), 0.45!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(245, Byte), Integer)), 0.45!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(247, Byte), Integer)), 1.0!)})
        Me.TabControl1.ColorScheme.TabItemBorder = System.Drawing.Color.SteelBlue
        Me.TabControl1.ColorScheme.TabItemBorderDark = System.Drawing.SystemColors.Menu
        Me.TabControl1.ColorScheme.TabItemHotBackgroundColorBlend.AddRange(New DevComponents.DotNetBar.BackgroundColorBlend() {New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(235, Byte), Integer)), 0.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(168, Byte), Integer)), 0.45!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(89, Byte), Integer)), 0.45!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(141, Byte), Integer)), 1.0!)})
        Me.TabControl1.ColorScheme.TabItemHotBorderDark = System.Drawing.Color.DeepPink
        Me.TabControl1.ColorScheme.TabItemHotBorderLight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabControl1.ColorScheme.TabItemHotText = System.Drawing.Color.Blue
        Me.TabControl1.ColorScheme.TabItemSelectedBackgroundColorBlend.AddRange(New DevComponents.DotNetBar.BackgroundColorBlend() {New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.White, 0.0!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer)), 0.45!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer)), 0.45!), New DevComponents.DotNetBar.BackgroundColorBlend(System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(253, Byte), Integer), CType(CType(254, Byte), Integer)), 1.0!)})
        Me.TabControl1.ColorScheme.TabItemSelectedBorder = System.Drawing.Color.SteelBlue
        Me.TabControl1.ColorScheme.TabItemSelectedBorderDark = System.Drawing.Color.DeepSkyBlue
        Me.TabControl1.ColorScheme.TabItemSelectedBorderLight = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabControl1.ColorScheme.TabItemSelectedText = System.Drawing.Color.OrangeRed
        Me.TabControl1.Controls.Add(Me.TabControlPanel2)
        Me.TabControl1.Controls.Add(Me.TabControlPanel1)
        Me.TabControl1.Controls.Add(Me.TabControlPanel10)
        Me.TabControl1.Controls.Add(Me.TabControlPanel9)
        Me.TabControl1.Controls.Add(Me.TabControlPanel8)
        Me.TabControl1.Controls.Add(Me.TabControlPanel7)
        Me.TabControl1.Controls.Add(Me.TabControlPanel5)
        Me.TabControl1.Controls.Add(Me.TabControlPanel6)
        Me.TabControl1.Controls.Add(Me.TabControlPanel4)
        Me.TabControl1.Controls.Add(Me.TabControlPanel3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(4, 31)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.SelectedTabIndex = 1
        Me.TabControl1.Size = New System.Drawing.Size(659, 323)
        Me.TabControl1.Style = DevComponents.DotNetBar.eTabStripStyle.VS2005Dock
        Me.TabControl1.TabAlignment = DevComponents.DotNetBar.eTabStripAlignment.Left
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.MultilineWithNavigationBox
        Me.TabControl1.Tabs.Add(Me.TabItem1)
        Me.TabControl1.Tabs.Add(Me.TabItem2)
        Me.TabControl1.Tabs.Add(Me.TabItem3)
        Me.TabControl1.Tabs.Add(Me.TabItem4)
        Me.TabControl1.Tabs.Add(Me.TabItem6)
        Me.TabControl1.Tabs.Add(Me.TabItem5)
        Me.TabControl1.Tabs.Add(Me.TabItem7)
        Me.TabControl1.Tabs.Add(Me.TabItem8)
        Me.TabControl1.Tabs.Add(Me.TabItem9)
        Me.TabControl1.Tabs.Add(Me.TabItem10)
        Me.TabControl1.Text = "TabControl1"
        '
        'TabControlPanel10
        '
        Me.TabControlPanel10.Controls.Add(Me.GroupPanel19)
        Me.TabControlPanel10.Controls.Add(Me.GroupPanel20)
        Me.TabControlPanel10.Controls.Add(Me.ListViewEx10)
        Me.TabControlPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel10.Location = New System.Drawing.Point(68, 0)
        Me.TabControlPanel10.Name = "TabControlPanel10"
        Me.TabControlPanel10.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel10.Size = New System.Drawing.Size(591, 323)
        Me.TabControlPanel10.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TabControlPanel10.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.TabControlPanel10.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel10.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Right Or DevComponents.DotNetBar.eBorderSide.Top) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel10.TabIndex = 9
        Me.TabControlPanel10.TabItem = Me.TabItem10
        '
        'GroupPanel19
        '
        Me.GroupPanel19.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.GroupPanel19.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel19.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel19.Controls.Add(Me.TextBoxX28)
        Me.GroupPanel19.Controls.Add(Me.TextBoxX29)
        Me.GroupPanel19.Controls.Add(Me.ButtonX16)
        Me.GroupPanel19.Controls.Add(Me.ButtonX17)
        Me.GroupPanel19.Controls.Add(Me.LabelX28)
        Me.GroupPanel19.Controls.Add(Me.LabelX29)
        Me.GroupPanel19.Location = New System.Drawing.Point(152, 116)
        Me.GroupPanel19.Name = "GroupPanel19"
        Me.GroupPanel19.Size = New System.Drawing.Size(427, 112)
        '
        '
        '
        Me.GroupPanel19.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel19.Style.BackColorGradientAngle = 90
        Me.GroupPanel19.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel19.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel19.Style.BorderBottomWidth = 1
        Me.GroupPanel19.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel19.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel19.Style.BorderLeftWidth = 1
        Me.GroupPanel19.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel19.Style.BorderRightWidth = 1
        Me.GroupPanel19.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel19.Style.BorderTopWidth = 1
        Me.GroupPanel19.Style.CornerDiameter = 4
        Me.GroupPanel19.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel19.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel19.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel19.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel19.TabIndex = 11
        Me.GroupPanel19.Text = "编辑物业用途"
        '
        'TextBoxX28
        '
        '
        '
        '
        Me.TextBoxX28.Border.Class = "TextBoxBorder"
        Me.TextBoxX28.Location = New System.Drawing.Point(84, 36)
        Me.TextBoxX28.Name = "TextBoxX28"
        Me.TextBoxX28.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX28.TabIndex = 5
        '
        'TextBoxX29
        '
        '
        '
        '
        Me.TextBoxX29.Border.Class = "TextBoxBorder"
        Me.TextBoxX29.Location = New System.Drawing.Point(84, 7)
        Me.TextBoxX29.Name = "TextBoxX29"
        Me.TextBoxX29.ReadOnly = True
        Me.TextBoxX29.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX29.TabIndex = 4
        '
        'ButtonX16
        '
        Me.ButtonX16.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX16.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX16.Location = New System.Drawing.Point(84, 62)
        Me.ButtonX16.Name = "ButtonX16"
        Me.ButtonX16.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX16.TabIndex = 3
        Me.ButtonX16.Text = "删除"
        '
        'ButtonX17
        '
        Me.ButtonX17.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX17.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX17.Location = New System.Drawing.Point(3, 62)
        Me.ButtonX17.Name = "ButtonX17"
        Me.ButtonX17.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX17.TabIndex = 2
        Me.ButtonX17.Text = "编辑"
        '
        'LabelX28
        '
        Me.LabelX28.Location = New System.Drawing.Point(3, 32)
        Me.LabelX28.Name = "LabelX28"
        Me.LabelX28.Size = New System.Drawing.Size(75, 23)
        Me.LabelX28.TabIndex = 1
        Me.LabelX28.Text = "新用途名称"
        '
        'LabelX29
        '
        Me.LabelX29.Location = New System.Drawing.Point(3, 3)
        Me.LabelX29.Name = "LabelX29"
        Me.LabelX29.Size = New System.Drawing.Size(75, 23)
        Me.LabelX29.TabIndex = 0
        Me.LabelX29.Text = "原用途名称"
        '
        'GroupPanel20
        '
        Me.GroupPanel20.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.GroupPanel20.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel20.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel20.Controls.Add(Me.TextBoxX30)
        Me.GroupPanel20.Controls.Add(Me.ButtonX18)
        Me.GroupPanel20.Controls.Add(Me.LabelX30)
        Me.GroupPanel20.Location = New System.Drawing.Point(152, 14)
        Me.GroupPanel20.Name = "GroupPanel20"
        Me.GroupPanel20.Size = New System.Drawing.Size(427, 96)
        '
        '
        '
        Me.GroupPanel20.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel20.Style.BackColorGradientAngle = 90
        Me.GroupPanel20.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel20.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel20.Style.BorderBottomWidth = 1
        Me.GroupPanel20.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel20.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel20.Style.BorderLeftWidth = 1
        Me.GroupPanel20.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel20.Style.BorderRightWidth = 1
        Me.GroupPanel20.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel20.Style.BorderTopWidth = 1
        Me.GroupPanel20.Style.CornerDiameter = 4
        Me.GroupPanel20.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel20.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel20.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel20.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel20.TabIndex = 10
        Me.GroupPanel20.Text = "新建物业用途"
        '
        'TextBoxX30
        '
        '
        '
        '
        Me.TextBoxX30.Border.Class = "TextBoxBorder"
        Me.TextBoxX30.Location = New System.Drawing.Point(84, 3)
        Me.TextBoxX30.Name = "TextBoxX30"
        Me.TextBoxX30.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX30.TabIndex = 2
        '
        'ButtonX18
        '
        Me.ButtonX18.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX18.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX18.Location = New System.Drawing.Point(3, 32)
        Me.ButtonX18.Name = "ButtonX18"
        Me.ButtonX18.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX18.TabIndex = 1
        Me.ButtonX18.Text = "添加"
        '
        'LabelX30
        '
        Me.LabelX30.Location = New System.Drawing.Point(3, 3)
        Me.LabelX30.Name = "LabelX30"
        Me.LabelX30.Size = New System.Drawing.Size(75, 23)
        Me.LabelX30.TabIndex = 0
        Me.LabelX30.Text = "新用途名称"
        '
        'ListViewEx10
        '
        Me.ListViewEx10.Border.Class = "ListViewBorder"
        Me.ListViewEx10.FullRowSelect = True
        Me.ListViewEx10.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListViewEx10.Location = New System.Drawing.Point(12, 14)
        Me.ListViewEx10.Name = "ListViewEx10"
        Me.ListViewEx10.Size = New System.Drawing.Size(134, 250)
        Me.ListViewEx10.TabIndex = 9
        Me.ListViewEx10.UseCompatibleStateImageBehavior = False
        '
        'TabItem10
        '
        Me.TabItem10.AttachedControl = Me.TabControlPanel10
        Me.TabItem10.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TabItem10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.TabItem10.Name = "TabItem10"
        Me.TabItem10.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Blue
        Me.TabItem10.Text = "物业用途"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.TabControlPanel1.Controls.Add(Me.GroupPanel2)
        Me.TabControlPanel1.Controls.Add(Me.GroupPanel1)
        Me.TabControlPanel1.Controls.Add(Me.ListViewEx1)
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(68, 0)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(591, 323)
        Me.TabControlPanel1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TabControlPanel1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.TabControlPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel1.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Right Or DevComponents.DotNetBar.eBorderSide.Top) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel1.TabIndex = 1
        Me.TabControlPanel1.TabItem = Me.TabItem1
        '
        'GroupPanel2
        '
        Me.GroupPanel2.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.删除来源按钮)
        Me.GroupPanel2.Controls.Add(Me.编辑来源按钮)
        Me.GroupPanel2.Controls.Add(Me.TextBoxX3)
        Me.GroupPanel2.Controls.Add(Me.LabelX3)
        Me.GroupPanel2.Controls.Add(Me.LabelX2)
        Me.GroupPanel2.Controls.Add(Me.TextBoxX2)
        Me.GroupPanel2.Location = New System.Drawing.Point(152, 116)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(427, 112)
        '
        '
        '
        Me.GroupPanel2.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderTopWidth = 1
        Me.GroupPanel2.Style.CornerDiameter = 4
        Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel2.TabIndex = 2
        Me.GroupPanel2.Text = "编辑来源"
        '
        '删除来源按钮
        '
        Me.删除来源按钮.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.删除来源按钮.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.删除来源按钮.Location = New System.Drawing.Point(84, 62)
        Me.删除来源按钮.Name = "删除来源按钮"
        Me.删除来源按钮.Size = New System.Drawing.Size(75, 23)
        Me.删除来源按钮.TabIndex = 5
        Me.删除来源按钮.Text = "删除"
        '
        '编辑来源按钮
        '
        Me.编辑来源按钮.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.编辑来源按钮.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.编辑来源按钮.Location = New System.Drawing.Point(3, 61)
        Me.编辑来源按钮.Name = "编辑来源按钮"
        Me.编辑来源按钮.Size = New System.Drawing.Size(75, 23)
        Me.编辑来源按钮.TabIndex = 4
        Me.编辑来源按钮.Text = "编辑"
        '
        'TextBoxX3
        '
        '
        '
        '
        Me.TextBoxX3.Border.Class = "TextBoxBorder"
        Me.TextBoxX3.Location = New System.Drawing.Point(105, 32)
        Me.TextBoxX3.Name = "TextBoxX3"
        Me.TextBoxX3.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX3.TabIndex = 3
        '
        'LabelX3
        '
        Me.LabelX3.Location = New System.Drawing.Point(3, 32)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(75, 23)
        Me.LabelX3.TabIndex = 2
        Me.LabelX3.Text = "新名称"
        '
        'LabelX2
        '
        Me.LabelX2.Location = New System.Drawing.Point(3, 3)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(75, 23)
        Me.LabelX2.TabIndex = 1
        Me.LabelX2.Text = "原名称"
        '
        'TextBoxX2
        '
        '
        '
        '
        Me.TextBoxX2.Border.Class = "TextBoxBorder"
        Me.TextBoxX2.Location = New System.Drawing.Point(105, 3)
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.ReadOnly = True
        Me.TextBoxX2.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX2.TabIndex = 0
        '
        'GroupPanel1
        '
        Me.GroupPanel1.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.Color.Transparent
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.TextBoxX1)
        Me.GroupPanel1.Controls.Add(Me.LabelX1)
        Me.GroupPanel1.Controls.Add(Me.添加来源按钮)
        Me.GroupPanel1.Location = New System.Drawing.Point(152, 14)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(427, 96)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel1.TabIndex = 1
        Me.GroupPanel1.Text = "新建来源"
        '
        'TextBoxX1
        '
        '
        '
        '
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Location = New System.Drawing.Point(105, 7)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX1.TabIndex = 2
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(3, 7)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(96, 23)
        Me.LabelX1.TabIndex = 1
        Me.LabelX1.Text = "请输入来源名称"
        '
        '添加来源按钮
        '
        Me.添加来源按钮.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.添加来源按钮.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.添加来源按钮.Location = New System.Drawing.Point(3, 46)
        Me.添加来源按钮.Name = "添加来源按钮"
        Me.添加来源按钮.Size = New System.Drawing.Size(75, 23)
        Me.添加来源按钮.TabIndex = 0
        Me.添加来源按钮.Text = "添加"
        '
        'ListViewEx1
        '
        Me.ListViewEx1.Border.Class = "ListViewBorder"
        Me.ListViewEx1.FullRowSelect = True
        Me.ListViewEx1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListViewEx1.Location = New System.Drawing.Point(12, 14)
        Me.ListViewEx1.Name = "ListViewEx1"
        Me.ListViewEx1.Size = New System.Drawing.Size(134, 250)
        Me.ListViewEx1.TabIndex = 0
        Me.ListViewEx1.UseCompatibleStateImageBehavior = False
        '
        'TabItem1
        '
        Me.TabItem1.AttachedControl = Me.TabControlPanel1
        Me.TabItem1.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TabItem1.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Blue
        Me.TabItem1.Text = "来源设定"
        '
        'TabControlPanel9
        '
        Me.TabControlPanel9.Controls.Add(Me.GroupPanel17)
        Me.TabControlPanel9.Controls.Add(Me.GroupPanel18)
        Me.TabControlPanel9.Controls.Add(Me.ListViewEx9)
        Me.TabControlPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel9.Location = New System.Drawing.Point(68, 0)
        Me.TabControlPanel9.Name = "TabControlPanel9"
        Me.TabControlPanel9.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel9.Size = New System.Drawing.Size(591, 323)
        Me.TabControlPanel9.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TabControlPanel9.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.TabControlPanel9.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel9.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Right Or DevComponents.DotNetBar.eBorderSide.Top) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel9.TabIndex = 8
        Me.TabControlPanel9.TabItem = Me.TabItem9
        '
        'GroupPanel17
        '
        Me.GroupPanel17.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.GroupPanel17.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel17.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel17.Controls.Add(Me.TextBoxX25)
        Me.GroupPanel17.Controls.Add(Me.TextBoxX26)
        Me.GroupPanel17.Controls.Add(Me.ButtonX13)
        Me.GroupPanel17.Controls.Add(Me.ButtonX14)
        Me.GroupPanel17.Controls.Add(Me.LabelX25)
        Me.GroupPanel17.Controls.Add(Me.LabelX26)
        Me.GroupPanel17.Location = New System.Drawing.Point(152, 116)
        Me.GroupPanel17.Name = "GroupPanel17"
        Me.GroupPanel17.Size = New System.Drawing.Size(427, 112)
        '
        '
        '
        Me.GroupPanel17.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel17.Style.BackColorGradientAngle = 90
        Me.GroupPanel17.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel17.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel17.Style.BorderBottomWidth = 1
        Me.GroupPanel17.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel17.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel17.Style.BorderLeftWidth = 1
        Me.GroupPanel17.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel17.Style.BorderRightWidth = 1
        Me.GroupPanel17.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel17.Style.BorderTopWidth = 1
        Me.GroupPanel17.Style.CornerDiameter = 4
        Me.GroupPanel17.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel17.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel17.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel17.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel17.TabIndex = 8
        Me.GroupPanel17.Text = "编辑物业类别"
        '
        'TextBoxX25
        '
        '
        '
        '
        Me.TextBoxX25.Border.Class = "TextBoxBorder"
        Me.TextBoxX25.Location = New System.Drawing.Point(84, 36)
        Me.TextBoxX25.Name = "TextBoxX25"
        Me.TextBoxX25.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX25.TabIndex = 5
        '
        'TextBoxX26
        '
        '
        '
        '
        Me.TextBoxX26.Border.Class = "TextBoxBorder"
        Me.TextBoxX26.Location = New System.Drawing.Point(84, 7)
        Me.TextBoxX26.Name = "TextBoxX26"
        Me.TextBoxX26.ReadOnly = True
        Me.TextBoxX26.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX26.TabIndex = 4
        '
        'ButtonX13
        '
        Me.ButtonX13.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX13.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX13.Location = New System.Drawing.Point(84, 62)
        Me.ButtonX13.Name = "ButtonX13"
        Me.ButtonX13.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX13.TabIndex = 3
        Me.ButtonX13.Text = "删除"
        '
        'ButtonX14
        '
        Me.ButtonX14.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX14.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX14.Location = New System.Drawing.Point(3, 62)
        Me.ButtonX14.Name = "ButtonX14"
        Me.ButtonX14.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX14.TabIndex = 2
        Me.ButtonX14.Text = "编辑"
        '
        'LabelX25
        '
        Me.LabelX25.Location = New System.Drawing.Point(3, 32)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(75, 23)
        Me.LabelX25.TabIndex = 1
        Me.LabelX25.Text = "新类型名称"
        '
        'LabelX26
        '
        Me.LabelX26.Location = New System.Drawing.Point(3, 3)
        Me.LabelX26.Name = "LabelX26"
        Me.LabelX26.Size = New System.Drawing.Size(75, 23)
        Me.LabelX26.TabIndex = 0
        Me.LabelX26.Text = "原类型名称"
        '
        'GroupPanel18
        '
        Me.GroupPanel18.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.GroupPanel18.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel18.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel18.Controls.Add(Me.TextBoxX27)
        Me.GroupPanel18.Controls.Add(Me.ButtonX15)
        Me.GroupPanel18.Controls.Add(Me.LabelX27)
        Me.GroupPanel18.Location = New System.Drawing.Point(152, 14)
        Me.GroupPanel18.Name = "GroupPanel18"
        Me.GroupPanel18.Size = New System.Drawing.Size(427, 96)
        '
        '
        '
        Me.GroupPanel18.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel18.Style.BackColorGradientAngle = 90
        Me.GroupPanel18.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel18.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel18.Style.BorderBottomWidth = 1
        Me.GroupPanel18.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel18.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel18.Style.BorderLeftWidth = 1
        Me.GroupPanel18.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel18.Style.BorderRightWidth = 1
        Me.GroupPanel18.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel18.Style.BorderTopWidth = 1
        Me.GroupPanel18.Style.CornerDiameter = 4
        Me.GroupPanel18.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel18.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel18.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel18.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel18.TabIndex = 7
        Me.GroupPanel18.Text = "新建物业类别"
        '
        'TextBoxX27
        '
        '
        '
        '
        Me.TextBoxX27.Border.Class = "TextBoxBorder"
        Me.TextBoxX27.Location = New System.Drawing.Point(84, 3)
        Me.TextBoxX27.Name = "TextBoxX27"
        Me.TextBoxX27.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX27.TabIndex = 2
        '
        'ButtonX15
        '
        Me.ButtonX15.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX15.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX15.Location = New System.Drawing.Point(3, 32)
        Me.ButtonX15.Name = "ButtonX15"
        Me.ButtonX15.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX15.TabIndex = 1
        Me.ButtonX15.Text = "添加"
        '
        'LabelX27
        '
        Me.LabelX27.Location = New System.Drawing.Point(3, 3)
        Me.LabelX27.Name = "LabelX27"
        Me.LabelX27.Size = New System.Drawing.Size(75, 23)
        Me.LabelX27.TabIndex = 0
        Me.LabelX27.Text = "新类型名称"
        '
        'ListViewEx9
        '
        Me.ListViewEx9.Border.Class = "ListViewBorder"
        Me.ListViewEx9.FullRowSelect = True
        Me.ListViewEx9.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListViewEx9.Location = New System.Drawing.Point(12, 14)
        Me.ListViewEx9.Name = "ListViewEx9"
        Me.ListViewEx9.Size = New System.Drawing.Size(134, 250)
        Me.ListViewEx9.TabIndex = 6
        Me.ListViewEx9.UseCompatibleStateImageBehavior = False
        '
        'TabItem9
        '
        Me.TabItem9.AttachedControl = Me.TabControlPanel9
        Me.TabItem9.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TabItem9.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.TabItem9.Name = "TabItem9"
        Me.TabItem9.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Blue
        Me.TabItem9.Text = "物业类别"
        '
        'TabControlPanel8
        '
        Me.TabControlPanel8.Controls.Add(Me.GroupPanel15)
        Me.TabControlPanel8.Controls.Add(Me.GroupPanel16)
        Me.TabControlPanel8.Controls.Add(Me.ListViewEx8)
        Me.TabControlPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel8.Location = New System.Drawing.Point(68, 0)
        Me.TabControlPanel8.Name = "TabControlPanel8"
        Me.TabControlPanel8.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel8.Size = New System.Drawing.Size(591, 323)
        Me.TabControlPanel8.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TabControlPanel8.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.TabControlPanel8.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel8.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Right Or DevComponents.DotNetBar.eBorderSide.Top) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel8.TabIndex = 7
        Me.TabControlPanel8.TabItem = Me.TabItem8
        '
        'GroupPanel15
        '
        Me.GroupPanel15.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.GroupPanel15.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel15.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel15.Controls.Add(Me.TextBoxX22)
        Me.GroupPanel15.Controls.Add(Me.TextBoxX23)
        Me.GroupPanel15.Controls.Add(Me.ButtonX10)
        Me.GroupPanel15.Controls.Add(Me.ButtonX11)
        Me.GroupPanel15.Controls.Add(Me.LabelX22)
        Me.GroupPanel15.Controls.Add(Me.LabelX23)
        Me.GroupPanel15.Location = New System.Drawing.Point(152, 116)
        Me.GroupPanel15.Name = "GroupPanel15"
        Me.GroupPanel15.Size = New System.Drawing.Size(427, 112)
        '
        '
        '
        Me.GroupPanel15.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel15.Style.BackColorGradientAngle = 90
        Me.GroupPanel15.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel15.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel15.Style.BorderBottomWidth = 1
        Me.GroupPanel15.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel15.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel15.Style.BorderLeftWidth = 1
        Me.GroupPanel15.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel15.Style.BorderRightWidth = 1
        Me.GroupPanel15.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel15.Style.BorderTopWidth = 1
        Me.GroupPanel15.Style.CornerDiameter = 4
        Me.GroupPanel15.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel15.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel15.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel15.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel15.TabIndex = 5
        Me.GroupPanel15.Text = "编辑客户状态"
        '
        'TextBoxX22
        '
        '
        '
        '
        Me.TextBoxX22.Border.Class = "TextBoxBorder"
        Me.TextBoxX22.Location = New System.Drawing.Point(84, 36)
        Me.TextBoxX22.Name = "TextBoxX22"
        Me.TextBoxX22.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX22.TabIndex = 5
        '
        'TextBoxX23
        '
        '
        '
        '
        Me.TextBoxX23.Border.Class = "TextBoxBorder"
        Me.TextBoxX23.Location = New System.Drawing.Point(84, 7)
        Me.TextBoxX23.Name = "TextBoxX23"
        Me.TextBoxX23.ReadOnly = True
        Me.TextBoxX23.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX23.TabIndex = 4
        '
        'ButtonX10
        '
        Me.ButtonX10.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX10.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX10.Location = New System.Drawing.Point(84, 62)
        Me.ButtonX10.Name = "ButtonX10"
        Me.ButtonX10.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX10.TabIndex = 3
        Me.ButtonX10.Text = "删除"
        '
        'ButtonX11
        '
        Me.ButtonX11.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX11.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX11.Location = New System.Drawing.Point(3, 62)
        Me.ButtonX11.Name = "ButtonX11"
        Me.ButtonX11.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX11.TabIndex = 2
        Me.ButtonX11.Text = "编辑"
        '
        'LabelX22
        '
        Me.LabelX22.Location = New System.Drawing.Point(3, 32)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(75, 23)
        Me.LabelX22.TabIndex = 1
        Me.LabelX22.Text = "新类型名称"
        '
        'LabelX23
        '
        Me.LabelX23.Location = New System.Drawing.Point(3, 3)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(75, 23)
        Me.LabelX23.TabIndex = 0
        Me.LabelX23.Text = "原类型名称"
        '
        'GroupPanel16
        '
        Me.GroupPanel16.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.GroupPanel16.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel16.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel16.Controls.Add(Me.TextBoxX24)
        Me.GroupPanel16.Controls.Add(Me.ButtonX12)
        Me.GroupPanel16.Controls.Add(Me.LabelX24)
        Me.GroupPanel16.Location = New System.Drawing.Point(152, 14)
        Me.GroupPanel16.Name = "GroupPanel16"
        Me.GroupPanel16.Size = New System.Drawing.Size(427, 96)
        '
        '
        '
        Me.GroupPanel16.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel16.Style.BackColorGradientAngle = 90
        Me.GroupPanel16.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel16.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel16.Style.BorderBottomWidth = 1
        Me.GroupPanel16.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel16.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel16.Style.BorderLeftWidth = 1
        Me.GroupPanel16.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel16.Style.BorderRightWidth = 1
        Me.GroupPanel16.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel16.Style.BorderTopWidth = 1
        Me.GroupPanel16.Style.CornerDiameter = 4
        Me.GroupPanel16.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel16.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel16.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel16.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel16.TabIndex = 4
        Me.GroupPanel16.Text = "新建客户状态"
        '
        'TextBoxX24
        '
        '
        '
        '
        Me.TextBoxX24.Border.Class = "TextBoxBorder"
        Me.TextBoxX24.Location = New System.Drawing.Point(84, 3)
        Me.TextBoxX24.Name = "TextBoxX24"
        Me.TextBoxX24.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX24.TabIndex = 2
        '
        'ButtonX12
        '
        Me.ButtonX12.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX12.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX12.Location = New System.Drawing.Point(3, 32)
        Me.ButtonX12.Name = "ButtonX12"
        Me.ButtonX12.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX12.TabIndex = 1
        Me.ButtonX12.Text = "添加"
        '
        'LabelX24
        '
        Me.LabelX24.Location = New System.Drawing.Point(3, 3)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(75, 23)
        Me.LabelX24.TabIndex = 0
        Me.LabelX24.Text = "新类型名称"
        '
        'ListViewEx8
        '
        Me.ListViewEx8.Border.Class = "ListViewBorder"
        Me.ListViewEx8.FullRowSelect = True
        Me.ListViewEx8.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListViewEx8.Location = New System.Drawing.Point(12, 14)
        Me.ListViewEx8.Name = "ListViewEx8"
        Me.ListViewEx8.Size = New System.Drawing.Size(134, 250)
        Me.ListViewEx8.TabIndex = 3
        Me.ListViewEx8.UseCompatibleStateImageBehavior = False
        '
        'TabItem8
        '
        Me.TabItem8.AttachedControl = Me.TabControlPanel8
        Me.TabItem8.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TabItem8.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.TabItem8.Name = "TabItem8"
        Me.TabItem8.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Blue
        Me.TabItem8.Text = "客户状态"
        '
        'TabControlPanel7
        '
        Me.TabControlPanel7.Controls.Add(Me.GroupPanel14)
        Me.TabControlPanel7.Controls.Add(Me.GroupPanel13)
        Me.TabControlPanel7.Controls.Add(Me.ListViewEx7)
        Me.TabControlPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel7.Location = New System.Drawing.Point(68, 0)
        Me.TabControlPanel7.Name = "TabControlPanel7"
        Me.TabControlPanel7.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel7.Size = New System.Drawing.Size(591, 323)
        Me.TabControlPanel7.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TabControlPanel7.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.TabControlPanel7.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel7.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Right Or DevComponents.DotNetBar.eBorderSide.Top) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel7.TabIndex = 6
        Me.TabControlPanel7.TabItem = Me.TabItem7
        '
        'GroupPanel14
        '
        Me.GroupPanel14.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.GroupPanel14.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel14.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel14.Controls.Add(Me.TextBoxX21)
        Me.GroupPanel14.Controls.Add(Me.TextBoxX20)
        Me.GroupPanel14.Controls.Add(Me.ButtonX9)
        Me.GroupPanel14.Controls.Add(Me.ButtonX8)
        Me.GroupPanel14.Controls.Add(Me.LabelX21)
        Me.GroupPanel14.Controls.Add(Me.LabelX20)
        Me.GroupPanel14.Location = New System.Drawing.Point(152, 116)
        Me.GroupPanel14.Name = "GroupPanel14"
        Me.GroupPanel14.Size = New System.Drawing.Size(427, 112)
        '
        '
        '
        Me.GroupPanel14.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel14.Style.BackColorGradientAngle = 90
        Me.GroupPanel14.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel14.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel14.Style.BorderBottomWidth = 1
        Me.GroupPanel14.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel14.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel14.Style.BorderLeftWidth = 1
        Me.GroupPanel14.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel14.Style.BorderRightWidth = 1
        Me.GroupPanel14.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel14.Style.BorderTopWidth = 1
        Me.GroupPanel14.Style.CornerDiameter = 4
        Me.GroupPanel14.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel14.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel14.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel14.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel14.TabIndex = 2
        Me.GroupPanel14.Text = "编辑产权条目"
        '
        'TextBoxX21
        '
        '
        '
        '
        Me.TextBoxX21.Border.Class = "TextBoxBorder"
        Me.TextBoxX21.Location = New System.Drawing.Point(84, 36)
        Me.TextBoxX21.Name = "TextBoxX21"
        Me.TextBoxX21.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX21.TabIndex = 5
        '
        'TextBoxX20
        '
        '
        '
        '
        Me.TextBoxX20.Border.Class = "TextBoxBorder"
        Me.TextBoxX20.Location = New System.Drawing.Point(84, 7)
        Me.TextBoxX20.Name = "TextBoxX20"
        Me.TextBoxX20.ReadOnly = True
        Me.TextBoxX20.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX20.TabIndex = 4
        '
        'ButtonX9
        '
        Me.ButtonX9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX9.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX9.Location = New System.Drawing.Point(84, 62)
        Me.ButtonX9.Name = "ButtonX9"
        Me.ButtonX9.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX9.TabIndex = 3
        Me.ButtonX9.Text = "删除"
        '
        'ButtonX8
        '
        Me.ButtonX8.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX8.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX8.Location = New System.Drawing.Point(3, 62)
        Me.ButtonX8.Name = "ButtonX8"
        Me.ButtonX8.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX8.TabIndex = 2
        Me.ButtonX8.Text = "编辑"
        '
        'LabelX21
        '
        Me.LabelX21.Location = New System.Drawing.Point(3, 32)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(75, 23)
        Me.LabelX21.TabIndex = 1
        Me.LabelX21.Text = "新产权名称"
        '
        'LabelX20
        '
        Me.LabelX20.Location = New System.Drawing.Point(3, 3)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(75, 23)
        Me.LabelX20.TabIndex = 0
        Me.LabelX20.Text = "原产权名称"
        '
        'GroupPanel13
        '
        Me.GroupPanel13.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.GroupPanel13.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel13.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel13.Controls.Add(Me.TextBoxX19)
        Me.GroupPanel13.Controls.Add(Me.ButtonX7)
        Me.GroupPanel13.Controls.Add(Me.LabelX19)
        Me.GroupPanel13.Location = New System.Drawing.Point(152, 14)
        Me.GroupPanel13.Name = "GroupPanel13"
        Me.GroupPanel13.Size = New System.Drawing.Size(427, 96)
        '
        '
        '
        Me.GroupPanel13.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel13.Style.BackColorGradientAngle = 90
        Me.GroupPanel13.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel13.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel13.Style.BorderBottomWidth = 1
        Me.GroupPanel13.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel13.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel13.Style.BorderLeftWidth = 1
        Me.GroupPanel13.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel13.Style.BorderRightWidth = 1
        Me.GroupPanel13.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel13.Style.BorderTopWidth = 1
        Me.GroupPanel13.Style.CornerDiameter = 4
        Me.GroupPanel13.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel13.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel13.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel13.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel13.TabIndex = 1
        Me.GroupPanel13.Text = "新建产权条目"
        '
        'TextBoxX19
        '
        '
        '
        '
        Me.TextBoxX19.Border.Class = "TextBoxBorder"
        Me.TextBoxX19.Location = New System.Drawing.Point(84, 3)
        Me.TextBoxX19.Name = "TextBoxX19"
        Me.TextBoxX19.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX19.TabIndex = 2
        '
        'ButtonX7
        '
        Me.ButtonX7.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX7.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX7.Location = New System.Drawing.Point(3, 32)
        Me.ButtonX7.Name = "ButtonX7"
        Me.ButtonX7.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX7.TabIndex = 1
        Me.ButtonX7.Text = "添加"
        '
        'LabelX19
        '
        Me.LabelX19.Location = New System.Drawing.Point(3, 3)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(75, 23)
        Me.LabelX19.TabIndex = 0
        Me.LabelX19.Text = "新产权名称"
        '
        'ListViewEx7
        '
        Me.ListViewEx7.Border.Class = "ListViewBorder"
        Me.ListViewEx7.FullRowSelect = True
        Me.ListViewEx7.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListViewEx7.Location = New System.Drawing.Point(12, 14)
        Me.ListViewEx7.Name = "ListViewEx7"
        Me.ListViewEx7.Size = New System.Drawing.Size(134, 250)
        Me.ListViewEx7.TabIndex = 0
        Me.ListViewEx7.UseCompatibleStateImageBehavior = False
        '
        'TabItem7
        '
        Me.TabItem7.AttachedControl = Me.TabControlPanel7
        Me.TabItem7.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TabItem7.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.TabItem7.Name = "TabItem7"
        Me.TabItem7.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Blue
        Me.TabItem7.Text = "产权"
        '
        'TabControlPanel5
        '
        Me.TabControlPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.TabControlPanel5.Controls.Add(Me.GroupPanel12)
        Me.TabControlPanel5.Controls.Add(Me.GroupPanel11)
        Me.TabControlPanel5.Controls.Add(Me.ListViewEx6)
        Me.TabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel5.Location = New System.Drawing.Point(68, 0)
        Me.TabControlPanel5.Name = "TabControlPanel5"
        Me.TabControlPanel5.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel5.Size = New System.Drawing.Size(591, 323)
        Me.TabControlPanel5.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TabControlPanel5.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.TabControlPanel5.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel5.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Right Or DevComponents.DotNetBar.eBorderSide.Top) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel5.TabIndex = 6
        Me.TabControlPanel5.TabItem = Me.TabItem5
        '
        'GroupPanel12
        '
        Me.GroupPanel12.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.GroupPanel12.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel12.Controls.Add(Me.ButtonX6)
        Me.GroupPanel12.Controls.Add(Me.TextBoxX18)
        Me.GroupPanel12.Controls.Add(Me.TextBoxX17)
        Me.GroupPanel12.Controls.Add(Me.ButtonX4)
        Me.GroupPanel12.Controls.Add(Me.LabelX18)
        Me.GroupPanel12.Controls.Add(Me.LabelX17)
        Me.GroupPanel12.Location = New System.Drawing.Point(152, 116)
        Me.GroupPanel12.Name = "GroupPanel12"
        Me.GroupPanel12.Size = New System.Drawing.Size(427, 112)
        '
        '
        '
        Me.GroupPanel12.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel12.Style.BackColorGradientAngle = 90
        Me.GroupPanel12.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel12.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel12.Style.BorderBottomWidth = 1
        Me.GroupPanel12.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel12.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel12.Style.BorderLeftWidth = 1
        Me.GroupPanel12.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel12.Style.BorderRightWidth = 1
        Me.GroupPanel12.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel12.Style.BorderTopWidth = 1
        Me.GroupPanel12.Style.CornerDiameter = 4
        Me.GroupPanel12.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel12.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel12.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel12.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel12.TabIndex = 2
        Me.GroupPanel12.Text = "编辑户型"
        '
        'ButtonX6
        '
        Me.ButtonX6.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX6.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX6.Location = New System.Drawing.Point(84, 63)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX6.TabIndex = 5
        Me.ButtonX6.Text = "删除"
        '
        'TextBoxX18
        '
        '
        '
        '
        Me.TextBoxX18.Border.Class = "TextBoxBorder"
        Me.TextBoxX18.Location = New System.Drawing.Point(84, 36)
        Me.TextBoxX18.Name = "TextBoxX18"
        Me.TextBoxX18.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX18.TabIndex = 4
        '
        'TextBoxX17
        '
        '
        '
        '
        Me.TextBoxX17.Border.Class = "TextBoxBorder"
        Me.TextBoxX17.Location = New System.Drawing.Point(84, 7)
        Me.TextBoxX17.Name = "TextBoxX17"
        Me.TextBoxX17.ReadOnly = True
        Me.TextBoxX17.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX17.TabIndex = 3
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX4.Location = New System.Drawing.Point(3, 62)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX4.TabIndex = 2
        Me.ButtonX4.Text = "编辑"
        '
        'LabelX18
        '
        Me.LabelX18.Location = New System.Drawing.Point(3, 32)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(75, 23)
        Me.LabelX18.TabIndex = 1
        Me.LabelX18.Text = "新户型名称"
        '
        'LabelX17
        '
        Me.LabelX17.Location = New System.Drawing.Point(3, 3)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(75, 23)
        Me.LabelX17.TabIndex = 0
        Me.LabelX17.Text = "原户型名称"
        '
        'GroupPanel11
        '
        Me.GroupPanel11.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.GroupPanel11.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel11.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel11.Controls.Add(Me.TextBoxX16)
        Me.GroupPanel11.Controls.Add(Me.ButtonX5)
        Me.GroupPanel11.Controls.Add(Me.LabelX16)
        Me.GroupPanel11.Location = New System.Drawing.Point(152, 14)
        Me.GroupPanel11.Name = "GroupPanel11"
        Me.GroupPanel11.Size = New System.Drawing.Size(427, 96)
        '
        '
        '
        Me.GroupPanel11.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel11.Style.BackColorGradientAngle = 90
        Me.GroupPanel11.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel11.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel11.Style.BorderBottomWidth = 1
        Me.GroupPanel11.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel11.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel11.Style.BorderLeftWidth = 1
        Me.GroupPanel11.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel11.Style.BorderRightWidth = 1
        Me.GroupPanel11.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel11.Style.BorderTopWidth = 1
        Me.GroupPanel11.Style.CornerDiameter = 4
        Me.GroupPanel11.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel11.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel11.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel11.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel11.TabIndex = 1
        Me.GroupPanel11.Text = "新建户型"
        '
        'TextBoxX16
        '
        '
        '
        '
        Me.TextBoxX16.Border.Class = "TextBoxBorder"
        Me.TextBoxX16.Location = New System.Drawing.Point(84, 3)
        Me.TextBoxX16.Name = "TextBoxX16"
        Me.TextBoxX16.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX16.TabIndex = 2
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX5.Location = New System.Drawing.Point(3, 32)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX5.TabIndex = 1
        Me.ButtonX5.Text = "添加"
        '
        'LabelX16
        '
        Me.LabelX16.Location = New System.Drawing.Point(3, 3)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(75, 23)
        Me.LabelX16.TabIndex = 0
        Me.LabelX16.Text = "新户型名称"
        '
        'ListViewEx6
        '
        Me.ListViewEx6.Border.Class = "ListViewBorder"
        Me.ListViewEx6.FullRowSelect = True
        Me.ListViewEx6.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListViewEx6.Location = New System.Drawing.Point(12, 14)
        Me.ListViewEx6.Name = "ListViewEx6"
        Me.ListViewEx6.Size = New System.Drawing.Size(134, 250)
        Me.ListViewEx6.TabIndex = 0
        Me.ListViewEx6.UseCompatibleStateImageBehavior = False
        '
        'TabItem5
        '
        Me.TabItem5.AttachedControl = Me.TabControlPanel5
        Me.TabItem5.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TabItem5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.TabItem5.Name = "TabItem5"
        Me.TabItem5.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Blue
        Me.TabItem5.Text = "房屋户型"
        '
        'TabControlPanel6
        '
        Me.TabControlPanel6.Controls.Add(Me.GroupPanel10)
        Me.TabControlPanel6.Controls.Add(Me.GroupPanel9)
        Me.TabControlPanel6.Controls.Add(Me.ListViewEx5)
        Me.TabControlPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel6.Location = New System.Drawing.Point(68, 0)
        Me.TabControlPanel6.Name = "TabControlPanel6"
        Me.TabControlPanel6.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel6.Size = New System.Drawing.Size(591, 323)
        Me.TabControlPanel6.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TabControlPanel6.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.TabControlPanel6.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel6.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Right Or DevComponents.DotNetBar.eBorderSide.Top) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel6.TabIndex = 6
        Me.TabControlPanel6.TabItem = Me.TabItem6
        '
        'GroupPanel10
        '
        Me.GroupPanel10.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.GroupPanel10.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel10.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel10.Controls.Add(Me.ButtonX3)
        Me.GroupPanel10.Controls.Add(Me.编辑装修按钮)
        Me.GroupPanel10.Controls.Add(Me.TextBoxX15)
        Me.GroupPanel10.Controls.Add(Me.LabelX15)
        Me.GroupPanel10.Controls.Add(Me.TextBoxX14)
        Me.GroupPanel10.Controls.Add(Me.LabelX14)
        Me.GroupPanel10.Location = New System.Drawing.Point(152, 116)
        Me.GroupPanel10.Name = "GroupPanel10"
        Me.GroupPanel10.Size = New System.Drawing.Size(427, 112)
        '
        '
        '
        Me.GroupPanel10.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel10.Style.BackColorGradientAngle = 90
        Me.GroupPanel10.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel10.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderBottomWidth = 1
        Me.GroupPanel10.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel10.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderLeftWidth = 1
        Me.GroupPanel10.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderRightWidth = 1
        Me.GroupPanel10.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel10.Style.BorderTopWidth = 1
        Me.GroupPanel10.Style.CornerDiameter = 4
        Me.GroupPanel10.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel10.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel10.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel10.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel10.TabIndex = 2
        Me.GroupPanel10.Text = "编辑标准"
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX3.Location = New System.Drawing.Point(84, 61)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX3.TabIndex = 5
        Me.ButtonX3.Text = "删除"
        '
        '编辑装修按钮
        '
        Me.编辑装修按钮.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.编辑装修按钮.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.编辑装修按钮.Location = New System.Drawing.Point(3, 61)
        Me.编辑装修按钮.Name = "编辑装修按钮"
        Me.编辑装修按钮.Size = New System.Drawing.Size(75, 23)
        Me.编辑装修按钮.TabIndex = 4
        Me.编辑装修按钮.Text = "编辑"
        '
        'TextBoxX15
        '
        '
        '
        '
        Me.TextBoxX15.Border.Class = "TextBoxBorder"
        Me.TextBoxX15.Location = New System.Drawing.Point(84, 30)
        Me.TextBoxX15.Name = "TextBoxX15"
        Me.TextBoxX15.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX15.TabIndex = 3
        '
        'LabelX15
        '
        Me.LabelX15.Location = New System.Drawing.Point(3, 32)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(75, 23)
        Me.LabelX15.TabIndex = 2
        Me.LabelX15.Text = "新标准名称"
        '
        'TextBoxX14
        '
        '
        '
        '
        Me.TextBoxX14.Border.Class = "TextBoxBorder"
        Me.TextBoxX14.Location = New System.Drawing.Point(84, 3)
        Me.TextBoxX14.Name = "TextBoxX14"
        Me.TextBoxX14.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX14.TabIndex = 1
        '
        'LabelX14
        '
        Me.LabelX14.Location = New System.Drawing.Point(3, 3)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(75, 23)
        Me.LabelX14.TabIndex = 0
        Me.LabelX14.Text = "原装修标准"
        '
        'GroupPanel9
        '
        Me.GroupPanel9.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.GroupPanel9.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel9.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel9.Controls.Add(Me.TextBoxX13)
        Me.GroupPanel9.Controls.Add(Me.添加装修按钮)
        Me.GroupPanel9.Controls.Add(Me.LabelX13)
        Me.GroupPanel9.Location = New System.Drawing.Point(152, 14)
        Me.GroupPanel9.Name = "GroupPanel9"
        Me.GroupPanel9.Size = New System.Drawing.Size(427, 96)
        '
        '
        '
        Me.GroupPanel9.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel9.Style.BackColorGradientAngle = 90
        Me.GroupPanel9.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel9.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderBottomWidth = 1
        Me.GroupPanel9.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel9.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderLeftWidth = 1
        Me.GroupPanel9.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderRightWidth = 1
        Me.GroupPanel9.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel9.Style.BorderTopWidth = 1
        Me.GroupPanel9.Style.CornerDiameter = 4
        Me.GroupPanel9.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel9.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel9.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel9.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel9.TabIndex = 1
        Me.GroupPanel9.Text = "新建标准"
        '
        'TextBoxX13
        '
        '
        '
        '
        Me.TextBoxX13.Border.Class = "TextBoxBorder"
        Me.TextBoxX13.Location = New System.Drawing.Point(84, 3)
        Me.TextBoxX13.Name = "TextBoxX13"
        Me.TextBoxX13.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX13.TabIndex = 2
        '
        '添加装修按钮
        '
        Me.添加装修按钮.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.添加装修按钮.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.添加装修按钮.Location = New System.Drawing.Point(3, 32)
        Me.添加装修按钮.Name = "添加装修按钮"
        Me.添加装修按钮.Size = New System.Drawing.Size(75, 23)
        Me.添加装修按钮.TabIndex = 1
        Me.添加装修按钮.Text = "添加"
        '
        'LabelX13
        '
        Me.LabelX13.Location = New System.Drawing.Point(3, 3)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(75, 23)
        Me.LabelX13.TabIndex = 0
        Me.LabelX13.Text = "新装修标准"
        '
        'ListViewEx5
        '
        Me.ListViewEx5.Border.Class = "ListViewBorder"
        Me.ListViewEx5.FullRowSelect = True
        Me.ListViewEx5.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListViewEx5.Location = New System.Drawing.Point(12, 14)
        Me.ListViewEx5.Name = "ListViewEx5"
        Me.ListViewEx5.Size = New System.Drawing.Size(134, 250)
        Me.ListViewEx5.TabIndex = 0
        Me.ListViewEx5.UseCompatibleStateImageBehavior = False
        '
        'TabItem6
        '
        Me.TabItem6.AttachedControl = Me.TabControlPanel6
        Me.TabItem6.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TabItem6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.TabItem6.Name = "TabItem6"
        Me.TabItem6.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Blue
        Me.TabItem6.Text = "装修标准"
        '
        'TabControlPanel4
        '
        Me.TabControlPanel4.Controls.Add(Me.GroupPanel8)
        Me.TabControlPanel4.Controls.Add(Me.GroupPanel7)
        Me.TabControlPanel4.Controls.Add(Me.ListViewEx4)
        Me.TabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel4.Location = New System.Drawing.Point(68, 0)
        Me.TabControlPanel4.Name = "TabControlPanel4"
        Me.TabControlPanel4.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel4.Size = New System.Drawing.Size(591, 323)
        Me.TabControlPanel4.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TabControlPanel4.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.TabControlPanel4.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel4.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Right Or DevComponents.DotNetBar.eBorderSide.Top) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel4.TabIndex = 4
        Me.TabControlPanel4.TabItem = Me.TabItem4
        '
        'GroupPanel8
        '
        Me.GroupPanel8.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.GroupPanel8.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel8.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel8.Controls.Add(Me.ButtonX2)
        Me.GroupPanel8.Controls.Add(Me.编辑类型按钮)
        Me.GroupPanel8.Controls.Add(Me.TextBoxX12)
        Me.GroupPanel8.Controls.Add(Me.TextBoxX11)
        Me.GroupPanel8.Controls.Add(Me.LabelX12)
        Me.GroupPanel8.Controls.Add(Me.LabelX11)
        Me.GroupPanel8.Location = New System.Drawing.Point(152, 116)
        Me.GroupPanel8.Name = "GroupPanel8"
        Me.GroupPanel8.Size = New System.Drawing.Size(427, 113)
        '
        '
        '
        Me.GroupPanel8.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel8.Style.BackColorGradientAngle = 90
        Me.GroupPanel8.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel8.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderBottomWidth = 1
        Me.GroupPanel8.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel8.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderLeftWidth = 1
        Me.GroupPanel8.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderRightWidth = 1
        Me.GroupPanel8.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel8.Style.BorderTopWidth = 1
        Me.GroupPanel8.Style.CornerDiameter = 4
        Me.GroupPanel8.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel8.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel8.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel8.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel8.TabIndex = 2
        Me.GroupPanel8.Text = "类型编辑"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX2.Location = New System.Drawing.Point(84, 63)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX2.TabIndex = 5
        Me.ButtonX2.Text = "删除"
        '
        '编辑类型按钮
        '
        Me.编辑类型按钮.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.编辑类型按钮.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.编辑类型按钮.Location = New System.Drawing.Point(3, 62)
        Me.编辑类型按钮.Name = "编辑类型按钮"
        Me.编辑类型按钮.Size = New System.Drawing.Size(75, 23)
        Me.编辑类型按钮.TabIndex = 4
        Me.编辑类型按钮.Text = "编辑"
        '
        'TextBoxX12
        '
        '
        '
        '
        Me.TextBoxX12.Border.Class = "TextBoxBorder"
        Me.TextBoxX12.Location = New System.Drawing.Point(84, 32)
        Me.TextBoxX12.Name = "TextBoxX12"
        Me.TextBoxX12.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX12.TabIndex = 3
        '
        'TextBoxX11
        '
        '
        '
        '
        Me.TextBoxX11.Border.Class = "TextBoxBorder"
        Me.TextBoxX11.Location = New System.Drawing.Point(84, 5)
        Me.TextBoxX11.Name = "TextBoxX11"
        Me.TextBoxX11.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX11.TabIndex = 2
        '
        'LabelX12
        '
        Me.LabelX12.Location = New System.Drawing.Point(3, 30)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(75, 23)
        Me.LabelX12.TabIndex = 1
        Me.LabelX12.Text = "新类型名称"
        '
        'LabelX11
        '
        Me.LabelX11.Location = New System.Drawing.Point(3, 3)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(75, 23)
        Me.LabelX11.TabIndex = 0
        Me.LabelX11.Text = "原类型名称"
        '
        'GroupPanel7
        '
        Me.GroupPanel7.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.GroupPanel7.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel7.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel7.Controls.Add(Me.TextBoxX10)
        Me.GroupPanel7.Controls.Add(Me.添加类型按钮)
        Me.GroupPanel7.Controls.Add(Me.LabelX10)
        Me.GroupPanel7.Location = New System.Drawing.Point(152, 14)
        Me.GroupPanel7.Name = "GroupPanel7"
        Me.GroupPanel7.Size = New System.Drawing.Size(427, 100)
        '
        '
        '
        Me.GroupPanel7.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel7.Style.BackColorGradientAngle = 90
        Me.GroupPanel7.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel7.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderBottomWidth = 1
        Me.GroupPanel7.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel7.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderLeftWidth = 1
        Me.GroupPanel7.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderRightWidth = 1
        Me.GroupPanel7.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel7.Style.BorderTopWidth = 1
        Me.GroupPanel7.Style.CornerDiameter = 4
        Me.GroupPanel7.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel7.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel7.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel7.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel7.TabIndex = 1
        Me.GroupPanel7.Text = "新建类型"
        '
        'TextBoxX10
        '
        '
        '
        '
        Me.TextBoxX10.Border.Class = "TextBoxBorder"
        Me.TextBoxX10.Location = New System.Drawing.Point(84, 3)
        Me.TextBoxX10.Name = "TextBoxX10"
        Me.TextBoxX10.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX10.TabIndex = 2
        '
        '添加类型按钮
        '
        Me.添加类型按钮.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.添加类型按钮.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.添加类型按钮.Location = New System.Drawing.Point(3, 28)
        Me.添加类型按钮.Name = "添加类型按钮"
        Me.添加类型按钮.Size = New System.Drawing.Size(75, 23)
        Me.添加类型按钮.TabIndex = 1
        Me.添加类型按钮.Text = "添加"
        '
        'LabelX10
        '
        Me.LabelX10.Location = New System.Drawing.Point(3, -1)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(75, 23)
        Me.LabelX10.TabIndex = 0
        Me.LabelX10.Text = "类型名称"
        '
        'ListViewEx4
        '
        Me.ListViewEx4.Border.Class = "ListViewBorder"
        Me.ListViewEx4.FullRowSelect = True
        Me.ListViewEx4.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListViewEx4.Location = New System.Drawing.Point(12, 14)
        Me.ListViewEx4.Name = "ListViewEx4"
        Me.ListViewEx4.Size = New System.Drawing.Size(134, 250)
        Me.ListViewEx4.TabIndex = 0
        Me.ListViewEx4.UseCompatibleStateImageBehavior = False
        '
        'TabItem4
        '
        Me.TabItem4.AttachedControl = Me.TabControlPanel4
        Me.TabItem4.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TabItem4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.TabItem4.Name = "TabItem4"
        Me.TabItem4.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Blue
        Me.TabItem4.Text = "房屋类型"
        '
        'TabControlPanel3
        '
        Me.TabControlPanel3.Controls.Add(Me.GroupPanel6)
        Me.TabControlPanel3.Controls.Add(Me.GroupPanel5)
        Me.TabControlPanel3.Controls.Add(Me.ListViewEx3)
        Me.TabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel3.Location = New System.Drawing.Point(68, 0)
        Me.TabControlPanel3.Name = "TabControlPanel3"
        Me.TabControlPanel3.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel3.Size = New System.Drawing.Size(591, 323)
        Me.TabControlPanel3.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TabControlPanel3.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.TabControlPanel3.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel3.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Right Or DevComponents.DotNetBar.eBorderSide.Top) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel3.TabIndex = 3
        Me.TabControlPanel3.TabItem = Me.TabItem3
        '
        'GroupPanel6
        '
        Me.GroupPanel6.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.GroupPanel6.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel6.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel6.Controls.Add(Me.ButtonX1)
        Me.GroupPanel6.Controls.Add(Me.编辑区域按钮)
        Me.GroupPanel6.Controls.Add(Me.LabelX9)
        Me.GroupPanel6.Controls.Add(Me.TextBoxX9)
        Me.GroupPanel6.Controls.Add(Me.TextBoxX8)
        Me.GroupPanel6.Controls.Add(Me.LabelX8)
        Me.GroupPanel6.Location = New System.Drawing.Point(152, 116)
        Me.GroupPanel6.Name = "GroupPanel6"
        Me.GroupPanel6.Size = New System.Drawing.Size(427, 112)
        '
        '
        '
        Me.GroupPanel6.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel6.Style.BackColorGradientAngle = 90
        Me.GroupPanel6.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel6.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderBottomWidth = 1
        Me.GroupPanel6.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel6.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderLeftWidth = 1
        Me.GroupPanel6.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderRightWidth = 1
        Me.GroupPanel6.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel6.Style.BorderTopWidth = 1
        Me.GroupPanel6.Style.CornerDiameter = 4
        Me.GroupPanel6.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel6.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel6.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel6.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel6.TabIndex = 2
        Me.GroupPanel6.Text = "编辑区域"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX1.Location = New System.Drawing.Point(84, 62)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX1.TabIndex = 5
        Me.ButtonX1.Text = "删除"
        '
        '编辑区域按钮
        '
        Me.编辑区域按钮.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.编辑区域按钮.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.编辑区域按钮.Location = New System.Drawing.Point(3, 62)
        Me.编辑区域按钮.Name = "编辑区域按钮"
        Me.编辑区域按钮.Size = New System.Drawing.Size(75, 23)
        Me.编辑区域按钮.TabIndex = 4
        Me.编辑区域按钮.Text = "编辑"
        '
        'LabelX9
        '
        Me.LabelX9.Location = New System.Drawing.Point(3, 32)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(75, 23)
        Me.LabelX9.TabIndex = 3
        Me.LabelX9.Text = "新区域名称"
        '
        'TextBoxX9
        '
        '
        '
        '
        Me.TextBoxX9.Border.Class = "TextBoxBorder"
        Me.TextBoxX9.Location = New System.Drawing.Point(84, 30)
        Me.TextBoxX9.Name = "TextBoxX9"
        Me.TextBoxX9.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX9.TabIndex = 2
        '
        'TextBoxX8
        '
        '
        '
        '
        Me.TextBoxX8.Border.Class = "TextBoxBorder"
        Me.TextBoxX8.Location = New System.Drawing.Point(84, 3)
        Me.TextBoxX8.Name = "TextBoxX8"
        Me.TextBoxX8.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX8.TabIndex = 1
        '
        'LabelX8
        '
        Me.LabelX8.Location = New System.Drawing.Point(3, 3)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(75, 23)
        Me.LabelX8.TabIndex = 0
        Me.LabelX8.Text = "原区域名称"
        '
        'GroupPanel5
        '
        Me.GroupPanel5.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.GroupPanel5.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel5.Controls.Add(Me.添加区域按钮)
        Me.GroupPanel5.Controls.Add(Me.TextBoxX7)
        Me.GroupPanel5.Controls.Add(Me.LabelX7)
        Me.GroupPanel5.Location = New System.Drawing.Point(152, 14)
        Me.GroupPanel5.Name = "GroupPanel5"
        Me.GroupPanel5.Size = New System.Drawing.Size(427, 96)
        '
        '
        '
        Me.GroupPanel5.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel5.Style.BackColorGradientAngle = 90
        Me.GroupPanel5.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel5.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderBottomWidth = 1
        Me.GroupPanel5.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel5.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderLeftWidth = 1
        Me.GroupPanel5.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderRightWidth = 1
        Me.GroupPanel5.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderTopWidth = 1
        Me.GroupPanel5.Style.CornerDiameter = 4
        Me.GroupPanel5.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel5.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel5.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel5.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel5.TabIndex = 1
        Me.GroupPanel5.Text = "新建区域"
        '
        '添加区域按钮
        '
        Me.添加区域按钮.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.添加区域按钮.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.添加区域按钮.Location = New System.Drawing.Point(3, 32)
        Me.添加区域按钮.Name = "添加区域按钮"
        Me.添加区域按钮.Size = New System.Drawing.Size(75, 23)
        Me.添加区域按钮.TabIndex = 2
        Me.添加区域按钮.Text = "添加"
        '
        'TextBoxX7
        '
        '
        '
        '
        Me.TextBoxX7.Border.Class = "TextBoxBorder"
        Me.TextBoxX7.Location = New System.Drawing.Point(84, 3)
        Me.TextBoxX7.Name = "TextBoxX7"
        Me.TextBoxX7.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX7.TabIndex = 1
        '
        'LabelX7
        '
        Me.LabelX7.Location = New System.Drawing.Point(3, 3)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(75, 23)
        Me.LabelX7.TabIndex = 0
        Me.LabelX7.Text = "区域名称"
        '
        'ListViewEx3
        '
        Me.ListViewEx3.Border.Class = "ListViewBorder"
        Me.ListViewEx3.FullRowSelect = True
        Me.ListViewEx3.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListViewEx3.Location = New System.Drawing.Point(12, 14)
        Me.ListViewEx3.Name = "ListViewEx3"
        Me.ListViewEx3.Size = New System.Drawing.Size(134, 250)
        Me.ListViewEx3.TabIndex = 0
        Me.ListViewEx3.UseCompatibleStateImageBehavior = False
        '
        'TabItem3
        '
        Me.TabItem3.AttachedControl = Me.TabControlPanel3
        Me.TabItem3.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TabItem3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.TabItem3.Name = "TabItem3"
        Me.TabItem3.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Blue
        Me.TabItem3.Text = "房屋区域"
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.TabControlPanel2.Controls.Add(Me.GroupPanel4)
        Me.TabControlPanel2.Controls.Add(Me.GroupPanel3)
        Me.TabControlPanel2.Controls.Add(Me.ListViewEx2)
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(68, 0)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(591, 323)
        Me.TabControlPanel2.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TabControlPanel2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.TabControlPanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel2.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Right Or DevComponents.DotNetBar.eBorderSide.Top) _
                    Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel2.TabIndex = 2
        Me.TabControlPanel2.TabItem = Me.TabItem2
        '
        'GroupPanel4
        '
        Me.GroupPanel4.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.GroupPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel4.Controls.Add(Me.删除状态按钮)
        Me.GroupPanel4.Controls.Add(Me.编辑状态按钮)
        Me.GroupPanel4.Controls.Add(Me.TextBoxX6)
        Me.GroupPanel4.Controls.Add(Me.LabelX6)
        Me.GroupPanel4.Controls.Add(Me.TextBoxX5)
        Me.GroupPanel4.Controls.Add(Me.LabelX5)
        Me.GroupPanel4.Location = New System.Drawing.Point(152, 116)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Size = New System.Drawing.Size(427, 112)
        '
        '
        '
        Me.GroupPanel4.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel4.Style.BackColorGradientAngle = 90
        Me.GroupPanel4.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel4.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderBottomWidth = 1
        Me.GroupPanel4.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel4.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderLeftWidth = 1
        Me.GroupPanel4.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderRightWidth = 1
        Me.GroupPanel4.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderTopWidth = 1
        Me.GroupPanel4.Style.CornerDiameter = 4
        Me.GroupPanel4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel4.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel4.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel4.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel4.TabIndex = 2
        Me.GroupPanel4.Text = "编辑状态"
        '
        '删除状态按钮
        '
        Me.删除状态按钮.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.删除状态按钮.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.删除状态按钮.Location = New System.Drawing.Point(84, 57)
        Me.删除状态按钮.Name = "删除状态按钮"
        Me.删除状态按钮.Size = New System.Drawing.Size(75, 23)
        Me.删除状态按钮.TabIndex = 5
        Me.删除状态按钮.Text = "删除"
        '
        '编辑状态按钮
        '
        Me.编辑状态按钮.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.编辑状态按钮.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.编辑状态按钮.Location = New System.Drawing.Point(3, 57)
        Me.编辑状态按钮.Name = "编辑状态按钮"
        Me.编辑状态按钮.Size = New System.Drawing.Size(75, 23)
        Me.编辑状态按钮.TabIndex = 4
        Me.编辑状态按钮.Text = "编辑"
        '
        'TextBoxX6
        '
        '
        '
        '
        Me.TextBoxX6.Border.Class = "TextBoxBorder"
        Me.TextBoxX6.Location = New System.Drawing.Point(105, 32)
        Me.TextBoxX6.Name = "TextBoxX6"
        Me.TextBoxX6.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX6.TabIndex = 3
        '
        'LabelX6
        '
        Me.LabelX6.Location = New System.Drawing.Point(3, 28)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(75, 23)
        Me.LabelX6.TabIndex = 2
        Me.LabelX6.Text = "新名称"
        '
        'TextBoxX5
        '
        '
        '
        '
        Me.TextBoxX5.Border.Class = "TextBoxBorder"
        Me.TextBoxX5.Location = New System.Drawing.Point(105, 1)
        Me.TextBoxX5.Name = "TextBoxX5"
        Me.TextBoxX5.ReadOnly = True
        Me.TextBoxX5.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX5.TabIndex = 1
        '
        'LabelX5
        '
        Me.LabelX5.Location = New System.Drawing.Point(3, -1)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(75, 23)
        Me.LabelX5.TabIndex = 0
        Me.LabelX5.Text = "原名称"
        '
        'GroupPanel3
        '
        Me.GroupPanel3.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.添加状态按钮)
        Me.GroupPanel3.Controls.Add(Me.TextBoxX4)
        Me.GroupPanel3.Controls.Add(Me.LabelX4)
        Me.GroupPanel3.Location = New System.Drawing.Point(152, 14)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(427, 96)
        '
        '
        '
        Me.GroupPanel3.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel3.Style.BackColorGradientAngle = 90
        Me.GroupPanel3.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel3.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderBottomWidth = 1
        Me.GroupPanel3.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel3.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderLeftWidth = 1
        Me.GroupPanel3.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderRightWidth = 1
        Me.GroupPanel3.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderTopWidth = 1
        Me.GroupPanel3.Style.CornerDiameter = 4
        Me.GroupPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel3.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel3.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel3.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel3.TabIndex = 1
        Me.GroupPanel3.Text = "新建状态"
        '
        '添加状态按钮
        '
        Me.添加状态按钮.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.添加状态按钮.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.添加状态按钮.Location = New System.Drawing.Point(3, 46)
        Me.添加状态按钮.Name = "添加状态按钮"
        Me.添加状态按钮.Size = New System.Drawing.Size(75, 23)
        Me.添加状态按钮.TabIndex = 2
        Me.添加状态按钮.Text = "添加"
        '
        'TextBoxX4
        '
        '
        '
        '
        Me.TextBoxX4.Border.Class = "TextBoxBorder"
        Me.TextBoxX4.Location = New System.Drawing.Point(105, 7)
        Me.TextBoxX4.Name = "TextBoxX4"
        Me.TextBoxX4.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxX4.TabIndex = 1
        '
        'LabelX4
        '
        Me.LabelX4.Location = New System.Drawing.Point(3, 7)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(96, 23)
        Me.LabelX4.TabIndex = 0
        Me.LabelX4.Text = "请输入状态名称"
        '
        'ListViewEx2
        '
        Me.ListViewEx2.Border.Class = "ListViewBorder"
        Me.ListViewEx2.FullRowSelect = True
        Me.ListViewEx2.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListViewEx2.Location = New System.Drawing.Point(12, 14)
        Me.ListViewEx2.Name = "ListViewEx2"
        Me.ListViewEx2.Size = New System.Drawing.Size(134, 250)
        Me.ListViewEx2.TabIndex = 0
        Me.ListViewEx2.UseCompatibleStateImageBehavior = False
        '
        'TabItem2
        '
        Me.TabItem2.AttachedControl = Me.TabControlPanel2
        Me.TabItem2.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.TabItem2.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.TabItem2.Name = "TabItem2"
        Me.TabItem2.PredefinedColor = DevComponents.DotNetBar.eTabItemColor.Blue
        Me.TabItem2.Text = "房屋状态"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.CaptionVisible = True
        Me.RibbonControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RibbonControl1.KeyTipsFont = New System.Drawing.Font("Tahoma", 7.0!)
        Me.RibbonControl1.Location = New System.Drawing.Point(4, 1)
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 2)
        Me.RibbonControl1.Size = New System.Drawing.Size(659, 30)
        Me.RibbonControl1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonControl1.TabGroupHeight = 14
        Me.RibbonControl1.TabIndex = 1
        Me.RibbonControl1.Text = "RibbonControl1"
        '
        '物业类别
        '
        Me.物业类别.Checked = False
        '
        '系统设定
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(667, 356)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "系统设定"
        Me.Text = "系统设定"
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabControlPanel10.ResumeLayout(False)
        Me.GroupPanel19.ResumeLayout(False)
        Me.GroupPanel20.ResumeLayout(False)
        Me.TabControlPanel1.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.TabControlPanel9.ResumeLayout(False)
        Me.GroupPanel17.ResumeLayout(False)
        Me.GroupPanel18.ResumeLayout(False)
        Me.TabControlPanel8.ResumeLayout(False)
        Me.GroupPanel15.ResumeLayout(False)
        Me.GroupPanel16.ResumeLayout(False)
        Me.TabControlPanel7.ResumeLayout(False)
        Me.GroupPanel14.ResumeLayout(False)
        Me.GroupPanel13.ResumeLayout(False)
        Me.TabControlPanel5.ResumeLayout(False)
        Me.GroupPanel12.ResumeLayout(False)
        Me.GroupPanel11.ResumeLayout(False)
        Me.TabControlPanel6.ResumeLayout(False)
        Me.GroupPanel10.ResumeLayout(False)
        Me.GroupPanel9.ResumeLayout(False)
        Me.TabControlPanel4.ResumeLayout(False)
        Me.GroupPanel8.ResumeLayout(False)
        Me.GroupPanel7.ResumeLayout(False)
        Me.TabControlPanel3.ResumeLayout(False)
        Me.GroupPanel6.ResumeLayout(False)
        Me.GroupPanel5.ResumeLayout(False)
        Me.TabControlPanel2.ResumeLayout(False)
        Me.GroupPanel4.ResumeLayout(False)
        Me.GroupPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
