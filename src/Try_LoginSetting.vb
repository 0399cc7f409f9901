Public Class Try_LoginSetting
    Private LanguageDictionary As Dictionary(Of String, String)
    Dim ConfigHandler As IConfigHandler(Of ConfigEntity)
    Sub New()
        LanguageHelper.SetLanguage(LanguageHelper.Check_Language, Me)
        ' 调用设计器所必需的。
        InitializeComponent()
        ConfigHandler = ConfigurationFactory(Of ConfigEntity).CreateConfigHandler()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
    End Sub
    Protected Overrides Sub OnLoad(e As EventArgs)
        Text = Text & "  " & 完整版号
        ComboBox语言列表.Items.Clear()
        ' 遍历语言字典并将语言名称添加到 ComboBox
        LanguageDictionary = Languages.GetLanguageDictionary()
        ' If several names share the configured value, the last one stays selected; if none match,
        ' nothing is selected.
        For Each pair In LanguageDictionary
            ComboBox语言列表.Items.Add(pair.Key)  ' 添加语言名称到 ComboBox

            ' 如果当前语言值等于字典中的值，则将其设置为默认选中的项
            If ConfigHandler.ConfigEntity.Language = pair.Value Then
                ComboBox语言列表.SelectedItem = pair.Key  ' 设置 ComboBox 的默认选中项
            End If
        Next
        TextBox路由地址.Text = ConfigHandler.ConfigEntity.BaseAddress
        ' Called after the controls are filled, so Load handlers see the loaded values.
        MyBase.OnLoad(e)
    End Sub

    Private Sub Button保存_Click(sender As Object, e As EventArgs) Handles Button保存.Click


        ' 保存代码
        Dim selectedLanguage As String = ComboBox语言列表.SelectedItem?.ToString()
        ' The list is a DropDownList filled only from the dictionary keys, so any selected item
        ' has an entry here; with none selected the stored language stays.
        If selectedLanguage IsNot Nothing Then ConfigHandler.ConfigEntity.Language = LanguageDictionary(selectedLanguage) ' 获取对应的语言值
        ConfigHandler.ConfigEntity.BaseAddress = TextBox路由地址.Text
        ConfigHandler.SaveConfig()
        MessageBox.Show(Word_list.配置文件保存成功请重启软件)

        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("explorer.exe", Word_list.服务器列表URL)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub LoginSetting_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub
End Class
