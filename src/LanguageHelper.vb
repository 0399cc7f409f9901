' Picks the UI language and applies localized resources to a form, its nested controls and its
' menu items. Check_Language reads the language code from the config file, or, when there is no
' file, asks through a dialog and saves the choice, returning "noSelected" on cancel; it also
' fills the shared CM that 基本语言 reads. SetLanguage takes that result, returns False for
' "noSelected", and otherwise switches the thread cultures and reapplies the form's resources.
Imports System.ComponentModel
Imports System.Globalization
Imports System.Resources
Imports System.Threading

Public Class LanguageHelper
    Public Shared Property CM As ConfigModel
    ''' <summary>
    ''' Codes other than en and ja, empty included, give zh; the file is reread on every call.
    ''' </summary>
    Public Shared Function Check_Language() As String
        If ModelShare.FileExist(IO.BaseConfigPath) Then
            CM = Config.ReadConfig2(IO.BaseConfigPath)
            Select Case CM.mLanguage

                Case "en"
                    Return "en"

                Case "ja"
                    Return "ja"

                Case Else
                    Return "zh"
            End Select
        Else
            Dim F0_Language As New F0_Language With {.TopMost = True}
            F0_Language.ShowDialog()
            If F0_Language.DialogResult = DialogResult.OK Then
                ' Writes defaults first so the file exists, then reads it back and stores the
                ' chosen language in it.
                Config.WriteConfig2(New ConfigModel, IO.BaseConfigPath)
                CM = Config.ReadConfig2(IO.BaseConfigPath)
                CM.mLanguage = F0_Language.LanguageName
                Config.WriteConfig2(CM, IO.BaseConfigPath)
                Return CM.mLanguage
            Else
                Return "noSelected"
            End If
        End If
    End Function
    Private Shared BaseLanguage As Language_zh
    Public Shared Function SetLanguage(languageName As String, frm As Form) As Boolean
        If languageName = "noSelected" Then
            Return False
        Else
            Try
                ' GetCultureInfo throws on an unknown name; the Catch turns that, or a failure
                ' applying resources after the cultures changed, into False.
                Thread.CurrentThread.CurrentUICulture = CultureInfo.GetCultureInfo(languageName)
                Thread.CurrentThread.CurrentCulture = CultureInfo.GetCultureInfo(languageName)
                Dim resources = New ComponentResourceManager(frm.GetType())
                ' The $this key holds the form's own properties, such as its caption; children are
                ' matched by their Name.
                resources.ApplyResources(frm, "$this")
                ApplyResouce(frm, resources)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End If

    End Function

    ''' <summary>
    ''' CM is set only by Check_Language, so that must run first. Values other than en and ja give
    ''' Chinese, as Check_Language treats them.
    ''' </summary>
    Public Shared ReadOnly Property 基本语言 As Language_zh
        Get
            Select Case CM.mLanguage
                Case "en"
                    BaseLanguage = New Language_en
                Case "ja"
                    BaseLanguage = New Language_ja
                Case Else
                    BaseLanguage = New Language_zh
            End Select
            Return BaseLanguage
        End Get
    End Property

    Public Shared Function ApplyResourceString(resourceObject As Type, Name As String) As String
        Dim res As New ResourceManager(resourceObject)
        Return res.GetString(Name)
    End Function
    Private Shared Sub ApplyResouce(control As Control, res As ComponentResourceManager)
        For Each c As Control In control.Controls
            res.ApplyResources(c, c.Name)
            ' Recursing covers nested containers; ToolStrip items are not in Controls, so they get
            ' the separate pass below.
            ApplyResouce(c, res)
            ' A ToolStrip itself or any type derived from it.
            If TypeOf c Is ToolStrip Then
                ApplyResouce(TryCast(c, ToolStrip), res)
            End If
        Next
    End Sub
    Private Shared Sub ApplyResouce(toolstrip As ToolStrip, resources As ComponentResourceManager)
        If toolstrip.Items.Count > 0 Then
            For Each item As ToolStripItem In toolstrip.Items
                ApplyResouce(item, resources)
            Next
        End If
    End Sub
    Private Shared Sub ApplyResouce(item As ToolStripItem, resources As ComponentResourceManager)
        resources.ApplyResources(item, item.Name)
        ' Menu and drop-down buttons derive from ToolStripDropDownItem; their submenus are walked
        ' recursively so nested entries are translated too.
        If item.GetType().IsSubclassOf(GetType(ToolStripDropDownItem)) Then
            Dim dropDownItem As ToolStripDropDownItem = TryCast(item, ToolStripDropDownItem)
            If dropDownItem.DropDownItems.Count > 0 Then
                For Each dropdownSubItem As ToolStripItem In dropDownItem.DropDownItems
                    ApplyResouce(dropdownSubItem, resources)
                Next
            End If
        End If
    End Sub
End Class
