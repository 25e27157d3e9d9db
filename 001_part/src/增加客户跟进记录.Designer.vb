<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 增加客户跟进记录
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
        Me.RibbonControl1 = New DevComponents.DotNetBar.RibbonControl
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.提醒时间 = New DevComponents.DotNetBar.Controls.MaskedTextBoxAdv
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX
        Me.提醒类型 = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.ComboItem1 = New DevComponents.Editors.ComboItem
        Me.ComboItem2 = New DevComponents.Editors.ComboItem
        Me.ComboItem3 = New DevComponents.Editors.ComboItem
        Me.ComboItem4 = New DevComponents.Editors.ComboItem
        Me.ComboItem5 = New DevComponents.Editors.ComboItem
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX
        Me.提醒设定 = New DevComponents.DotNetBar.Controls.CheckBoxX
        Me.客户编号 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX
        Me.跟进方式 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX
        Me.跟进内容 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.跟进时间 = New DevComponents.DotNetBar.Controls.MaskedTextBoxAdv
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.GroupPanel2.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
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
        Me.RibbonControl1.Size = New System.Drawing.Size(466, 374)
        Me.RibbonControl1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonControl1.TabGroupHeight = 14
        Me.RibbonControl1.TabIndex = 0
        Me.RibbonControl1.Text = "RibbonControl1"
        '
        'GroupPanel2
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.ButtonX1)
        Me.GroupPanel2.Controls.Add(Me.提醒时间)
        Me.GroupPanel2.Controls.Add(Me.LabelX6)
        Me.GroupPanel2.Controls.Add(Me.提醒类型)
        Me.GroupPanel2.Controls.Add(Me.LabelX5)
        Me.GroupPanel2.Controls.Add(Me.提醒设定)
        Me.GroupPanel2.Location = New System.Drawing.Point(7, 203)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(451, 151)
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
        Me.GroupPanel2.TabIndex = 1
        Me.GroupPanel2.Text = "提醒设定"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX1.Location = New System.Drawing.Point(6, 101)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX1.TabIndex = 5
        Me.ButtonX1.Text = "保存"
        '
        '提醒时间
        '
        '
        '
        '
        Me.提醒时间.BackgroundStyle.Class = "TextBoxBorder"
        Me.提醒时间.ButtonClear.Visible = True
        Me.提醒时间.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.IncludeLiterals
        Me.提醒时间.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.提醒时间.Location = New System.Drawing.Point(87, 63)
        Me.提醒时间.Mask = "0000-00-00 90:00:00"
        Me.提醒时间.Name = "提醒时间"
        Me.提醒时间.Size = New System.Drawing.Size(190, 21)
        Me.提醒时间.TabIndex = 4
        Me.提醒时间.Text = "20090101000000"
        Me.提醒时间.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.提醒时间.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludeLiterals
        Me.提醒时间.ValidatingType = GetType(Date)
        '
        'LabelX6
        '
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        Me.LabelX6.Location = New System.Drawing.Point(6, 61)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(75, 23)
        Me.LabelX6.TabIndex = 3
        Me.LabelX6.Text = "提醒时间"
        '
        '提醒类型
        '
        Me.提醒类型.DisplayMember = "Text"
        Me.提醒类型.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.提醒类型.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.提醒类型.FormattingEnabled = True
        Me.提醒类型.ItemHeight = 15
        Me.提醒类型.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem2, Me.ComboItem3, Me.ComboItem4, Me.ComboItem5})
        Me.提醒类型.Location = New System.Drawing.Point(87, 34)
        Me.提醒类型.Name = "提醒类型"
        Me.提醒类型.Size = New System.Drawing.Size(121, 21)
        Me.提醒类型.TabIndex = 2
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "指定时间提醒"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "每天提醒"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "系统启动提醒"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "每月提醒"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "每年提醒"
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        Me.LabelX5.Location = New System.Drawing.Point(6, 32)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(75, 23)
        Me.LabelX5.TabIndex = 1
        Me.LabelX5.Text = "提醒类型"
        '
        '提醒设定
        '
        Me.提醒设定.BackColor = System.Drawing.Color.Transparent
        Me.提醒设定.Location = New System.Drawing.Point(6, 3)
        Me.提醒设定.Name = "提醒设定"
        Me.提醒设定.Size = New System.Drawing.Size(75, 23)
        Me.提醒设定.TabIndex = 0
        Me.提醒设定.Text = "需要提醒"
        '
        '客户编号
        '
        '
        '
        '
        Me.客户编号.Border.Class = "TextBoxBorder"
        Me.客户编号.Location = New System.Drawing.Point(87, 3)
        Me.客户编号.Name = "客户编号"
        Me.客户编号.ReadOnly = True
        Me.客户编号.Size = New System.Drawing.Size(100, 21)
        Me.客户编号.TabIndex = 1
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        Me.LabelX1.Location = New System.Drawing.Point(6, 3)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(75, 23)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "客户编号"
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        Me.LabelX2.Location = New System.Drawing.Point(6, 32)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(75, 23)
        Me.LabelX2.TabIndex = 2
        Me.LabelX2.Text = "跟进时间"
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        Me.LabelX3.Location = New System.Drawing.Point(193, 1)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(75, 23)
        Me.LabelX3.TabIndex = 4
        Me.LabelX3.Text = "跟进方式"
        '
        '跟进方式
        '
        '
        '
        '
        Me.跟进方式.Border.Class = "TextBoxBorder"
        Me.跟进方式.Location = New System.Drawing.Point(274, 3)
        Me.跟进方式.Name = "跟进方式"
        Me.跟进方式.Size = New System.Drawing.Size(100, 21)
        Me.跟进方式.TabIndex = 5
        '
        'LabelX4
        '
        Me.LabelX4.BackColor = System.Drawing.Color.Transparent
        Me.LabelX4.Location = New System.Drawing.Point(6, 61)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(75, 23)
        Me.LabelX4.TabIndex = 6
        Me.LabelX4.Text = "跟进内容"
        '
        '跟进内容
        '
        '
        '
        '
        Me.跟进内容.Border.Class = "TextBoxBorder"
        Me.跟进内容.Location = New System.Drawing.Point(87, 61)
        Me.跟进内容.Multiline = True
        Me.跟进内容.Name = "跟进内容"
        Me.跟进内容.Size = New System.Drawing.Size(287, 74)
        Me.跟进内容.TabIndex = 7
        '
        '跟进时间
        '
        '
        '
        '
        Me.跟进时间.BackgroundStyle.Class = "TextBoxBorder"
        Me.跟进时间.ButtonClear.Visible = True
        Me.跟进时间.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.IncludeLiterals
        Me.跟进时间.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.跟进时间.Location = New System.Drawing.Point(87, 32)
        Me.跟进时间.Mask = "0000-00-00 90:00:00"
        Me.跟进时间.Name = "跟进时间"
        Me.跟进时间.Size = New System.Drawing.Size(190, 21)
        Me.跟进时间.TabIndex = 8
        Me.跟进时间.Text = "20090101000000"
        Me.跟进时间.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.跟进时间.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludeLiterals
        Me.跟进时间.ValidatingType = GetType(Date)
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.跟进时间)
        Me.GroupPanel1.Controls.Add(Me.跟进内容)
        Me.GroupPanel1.Controls.Add(Me.LabelX4)
        Me.GroupPanel1.Controls.Add(Me.跟进方式)
        Me.GroupPanel1.Controls.Add(Me.LabelX3)
        Me.GroupPanel1.Controls.Add(Me.LabelX2)
        Me.GroupPanel1.Controls.Add(Me.LabelX1)
        Me.GroupPanel1.Controls.Add(Me.客户编号)
        Me.GroupPanel1.Location = New System.Drawing.Point(7, 35)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(451, 162)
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
        Me.GroupPanel1.Text = "跟进信息"
        '
        '增加客户跟进记录
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(474, 377)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.GroupPanel2)
        Me.Controls.Add(Me.RibbonControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "增加客户跟进记录"
        Me.Text = "增加客户跟进记录"
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibbonControl1 As DevComponents.DotNetBar.RibbonControl
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents 提醒类型 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem5 As DevComponents.Editors.ComboItem
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents 提醒设定 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents 提醒时间 As DevComponents.DotNetBar.Controls.MaskedTextBoxAdv
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents 客户编号 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents 跟进方式 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents 跟进内容 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents 跟进时间 As DevComponents.DotNetBar.Controls.MaskedTextBoxAdv
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
End Class
