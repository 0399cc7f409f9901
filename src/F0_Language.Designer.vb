<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F0_Language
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
        Me.ComboBoxLanguage = New System.Windows.Forms.ComboBox()
        Me.Button确认 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ComboBoxLanguage
        '
        Me.ComboBoxLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxLanguage.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ComboBoxLanguage.FormattingEnabled = True
        Me.ComboBoxLanguage.Items.AddRange(New Object() {"简体中文", "English"})
        Me.ComboBoxLanguage.Location = New System.Drawing.Point(33, 22)
        Me.ComboBoxLanguage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBoxLanguage.Name = "ComboBoxLanguage"
        Me.ComboBoxLanguage.Size = New System.Drawing.Size(258, 23)
        Me.ComboBoxLanguage.TabIndex = 0
        '
        'Button确认
        '
        Me.Button确认.AutoSize = True
        Me.Button确认.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button确认.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Button确认.Location = New System.Drawing.Point(328, 18)
        Me.Button确认.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button确认.MaximumSize = New System.Drawing.Size(0, 30)
        Me.Button确认.Name = "Button确认"
        Me.Button确认.Size = New System.Drawing.Size(36, 27)
        Me.Button确认.TabIndex = 4
        Me.Button确认.Text = "OK"
        Me.Button确认.UseVisualStyleBackColor = True
        '
        'F0_Language
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 82)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button确认)
        Me.Controls.Add(Me.ComboBoxLanguage)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "F0_Language"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SWTDO SYSTEM Language"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ComboBoxLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents Button确认 As System.Windows.Forms.Button
End Class
