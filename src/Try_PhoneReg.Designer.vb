<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Try_PhoneReg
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Try_PhoneReg))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox用户名 = New System.Windows.Forms.TextBox()
        Me.Button获取验证码 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox邮箱 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button注册试用 = New System.Windows.Forms.Button()
        Me.TextBox验证码 = New System.Windows.Forms.TextBox()
        Me.TextBox手机号 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'TextBox用户名
        '
        resources.ApplyResources(Me.TextBox用户名, "TextBox用户名")
        Me.TextBox用户名.Name = "TextBox用户名"
        '
        'Button获取验证码
        '
        resources.ApplyResources(Me.Button获取验证码, "Button获取验证码")
        Me.Button获取验证码.Name = "Button获取验证码"
        Me.Button获取验证码.UseVisualStyleBackColor = True
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'TextBox邮箱
        '
        resources.ApplyResources(Me.TextBox邮箱, "TextBox邮箱")
        Me.TextBox邮箱.Name = "TextBox邮箱"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Button注册试用
        '
        resources.ApplyResources(Me.Button注册试用, "Button注册试用")
        Me.Button注册试用.Name = "Button注册试用"
        Me.Button注册试用.UseVisualStyleBackColor = True
        '
        'TextBox验证码
        '
        resources.ApplyResources(Me.TextBox验证码, "TextBox验证码")
        Me.TextBox验证码.Name = "TextBox验证码"
        '
        'TextBox手机号
        '
        resources.ApplyResources(Me.TextBox手机号, "TextBox手机号")
        Me.TextBox手机号.Name = "TextBox手机号"
        '
        'Try_PhoneReg
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button注册试用)
        Me.Controls.Add(Me.TextBox验证码)
        Me.Controls.Add(Me.TextBox用户名)
        Me.Controls.Add(Me.Button获取验证码)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox邮箱)
        Me.Controls.Add(Me.TextBox手机号)
        Me.Controls.Add(Me.Label5)
        Me.Name = "Try_PhoneReg"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox用户名 As TextBox
    Friend WithEvents Button获取验证码 As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents TextBox邮箱 As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Button注册试用 As Button
    Friend WithEvents TextBox手机号 As TextBox
    Friend WithEvents TextBox验证码 As TextBox
End Class
