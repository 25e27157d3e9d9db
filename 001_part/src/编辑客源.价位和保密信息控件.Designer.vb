<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 编辑客源
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelX30 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX21 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX20 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX19 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX18 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX17 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX16 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CheckBoxX2 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents TextBoxX24 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX25 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX26 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX27 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX28 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX33 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX34 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX35 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX36 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX37 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX29 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Command1 As DevComponents.DotNetBar.Command

    ''' <summary>
    ''' These field initializers run when the form is constructed, before the constructor body, so
    ''' the settings are read once per instance and later changes to My.Settings are not seen by an
    ''' open form. A class-level Dim without As is Private and typed Object, because type inference
    ''' applies only to locals, so any string use of these values is late-bound.
    ''' </summary>
    Dim sqlserverurl = My.Settings.server
    Dim uid = My.Settings.id
    Dim pwd = My.Settings.pwd
    Dim database = My.Settings.datebase

    ''' <summary>
    ''' Controls stay Nothing until InitializeComponent returns, so any code added here that touches
    ''' a control must come after that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed cleanup runs only when disposing is True, meaning an explicit Dispose call
        ' rather than finalization. The components container holds only the objects registered
        ' with it, not every control declared above.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This stays outside the If so the base form always releases its handle and child
        ' controls, whichever path reached Dispose.
        MyBase.Dispose(disposing)
    End Sub

End Class
