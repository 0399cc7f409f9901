<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Try_LoginSetting
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Try_LoginSetting))
        Me.Button保存 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox路由地址 = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox语言列表 = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button保存
        '
        resources.ApplyResources(Me.Button保存, "Button保存")
        Me.Button保存.Name = "Button保存"
        Me.Button保存.UseVisualStyleBackColor = True
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'TextBox路由地址
        '
        resources.ApplyResources(Me.TextBox路由地址, "TextBox路由地址")
        Me.TextBox路由地址.Name = "TextBox路由地址"
        '
        'LinkLabel1
        '
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'ComboBox语言列表
        '
        resources.ApplyResources(Me.ComboBox语言列表, "ComboBox语言列表")
        Me.ComboBox语言列表.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox语言列表.FormattingEnabled = True
        Me.ComboBox语言列表.Name = "ComboBox语言列表"
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Try_LoginSetting
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.TextBox路由地址)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button保存)
        Me.Controls.Add(Me.ComboBox语言列表)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Try_LoginSetting"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button保存 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBox路由地址 As TextBox
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents Label1 As Label
    Friend WithEvents ComboBox语言列表 As ComboBox
    Friend WithEvents Button1 As Button
End Class
