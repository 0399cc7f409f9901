''' <summary>
''' Language chooser form: it lists the names from Languages.GetLanguageDictionary and preselects
''' the one whose value matches the saved Language. On confirm, it stores the choice in the shared
''' config and saves it, and it sets LanguageName to a short code.
''' </summary>
Public Class F0_Language
    Private LanguageDictionary As Dictionary(Of String, String)
    ''' <summary>
    ''' This is the factory's shared handler, so every other user of that handler sees the saved
    ''' language.
    ''' </summary>
    Private ConfigHandler As IConfigHandler(Of ConfigEntity)
    Public Shared Property LanguageName As String
    Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        ConfigHandler = ConfigurationFactory(Of ConfigEntity).CreateConfigHandler
    End Sub
    Protected Overrides Sub OnLoad(e As EventArgs)
        ComboBoxLanguage.Items.Clear()
        LanguageDictionary = Languages.GetLanguageDictionary
        For Each item As KeyValuePair(Of String, String) In LanguageDictionary
            ComboBoxLanguage.Items.Add(item.Key)
            ' Keys are shown in the list, and dictionary values are compared with the saved
            ' Language code.
            If ConfigHandler.ConfigEntity.Language = item.Value Then
                ComboBoxLanguage.SelectedItem = item.Key
            End If
        Next

        ' Load handlers run inside this call, so F0_Language_Load sees the filled list.
        MyBase.OnLoad(e)
    End Sub

    Private Sub F0_Language_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' English only when OnLoad found no saved language to select.
        If ComboBoxLanguage.SelectedIndex < 0 Then ComboBoxLanguage.SelectedIndex = 1
    End Sub
    Private Sub Button确认_Click(sender As Object, e As EventArgs) Handles Button确认.Click
        ' Only the exact text "English" gives "en"; any other selection gives "zh".
        Select Case ComboBoxLanguage.Text
            Case "English"
                LanguageName = "en"
                DialogResult = System.Windows.Forms.DialogResult.OK
            Case Else
                LanguageName = "zh"
                DialogResult = System.Windows.Forms.DialogResult.OK
                '保存LanguageName便于翻译字典应用

        End Select
        Dim selectedLanguage As String = ComboBoxLanguage.SelectedItem.ToString()
        ' The saved code comes from the dictionary value, not from LanguageName.
        ConfigHandler.ConfigEntity.Language = LanguageDictionary(selectedLanguage)

        ConfigHandler.SaveConfig()
        Close()
    End Sub
End Class
