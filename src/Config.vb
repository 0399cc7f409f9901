' Stores application settings in a property object and saves them to, or loads them from, a
' plain-text file of key=value lines. WriteConfig2 writes one line per public property of
' ConfigModel, using the property name as the key. ReadConfig2 matches each key back to a property
' by name and converts the value to that property's type. The two methods share only this file
' format, so renaming a property stops older files from filling it.
Imports System.Text
Imports System.IO
Imports System.Reflection


''' <summary>
''' The initializer values are the defaults that ReadConfig2 keeps for any property the file does
''' not mention.
''' </summary>
Public Class ConfigModel
    Public Property m最大项目序号 As Integer = 0
    Public Property m当前项目序号 As Integer = 0
    Public Property m部件序号 As Integer = 1
    Public Property m配件库全路径 As String = ""
    Public Property mEntServer As String = ""
    Public Property m代号序列 As String = ""
    Public Property mUseConf As String = "local"
    Public Property mEnt_BackPath As String = ""
    Public Property mENT_ModelDB As String = ""
    Public Property mNoRename As String = ""
    Public Property mProjfolderList As String = ""
    Public Property mCAD_Path As String = ""
    Public Property mProd_Path As String = ""
    Public Property mBack_Path As String = ""
    Public Property m1CAD As String = ""
    Public Property m2报价单 As String = ""
    Public Property m3开发资料 As String = ""
    Public Property m4照片 As String = ""
    Public Property m5设计参考 As String = ""
    Public Property m6其他 As String = ""
    Public Property m7报告 As String = ""
    Public Property m8专利 As String = ""
    Public Property m9noSync As String = ""
    Public Property mProd As String = ""
    Public Property mBack As String = ""
    Public Property mLanguage As String = "zh"
    Public Property m工作区 As String = "E:\WORK"
    Public Property m文件部署 As String = "D:"
    Public Property m工号 As String = "A001"
    Public Property m项目目录 As String = "xx"
    Public Property m项目扩展 As String = "ME-"
    Public Property m成品1 As String = ""
    Public Property m组件1 As String = ""
    Public Property m采购1 As String = ""
    Public Property m钣金1 As String = ""
    Public Property m加工1 As String = ""
    Public Property m焊接1 As String = ""
    Public Property m注塑1 As String = ""
    Public Property m压铸1 As String = ""
    Public Property m打印1 As String = ""
    Public Property m示意1 As String = ""
    Public Property m通用1 As String = ""
    Public Property m电气1 As String = ""
    Public Property m气路1 As String = ""
    Public Property m共享1 As String = ""
    Public Property m仿真1 As String = ""
    Public Property m设计者 As String = "designer01"
    Public Property m制图者 As String = "xx"
    Public Property m企业 As String = "xx"
    Public Property m官网 As String = "www.company.example"
    Public Property mCN As String = "_"
    Public Property mNV As String = " "
    Public Property mProjPath As String = ""
    Public Property m代号扩展1 As String = ""
    Public Property m代号扩展2 As String = ""
    Public Property m代号扩展3 As String = ""
    Public Property m代号扩展4 As String = ""
    Public Property m初始项目 As Integer = 0
    Public Property m初始零件 As Integer = 1
    Public Property mLocked As Boolean = False
    Public Property mReplaceFalseOrTrue As Boolean = False

End Class
Public Class Config

    ''' <summary>
    ''' File.WriteAllText replaces any existing file, so properties written earlier but no longer
    ''' present are dropped.
    ''' </summary>
    Public Shared Sub WriteConfig2(m As ConfigModel, ConfFilePath As String)
        '使用反射动态获取所有属性
        Dim mProps As PropertyInfo() = m.GetType().GetProperties()

        '将属性值拼接为 key=value 的格式写入文件
        Dim lines As New StringBuilder()
        For Each mProp As PropertyInfo In mProps
            ' Booleans format as "True" or "False" and integers as plain digits. These forms are
            ' what Convert.ToBoolean and Convert.ToInt32 parse back. An empty string property
            ' produces a line like "mCAD_Path=".
            lines.AppendLine($"{mProp.Name}={mProp.GetValue(m)}")
        Next

        Try
            File.WriteAllText(ConfFilePath, lines.ToString())
        Catch ex As Exception
            ' Write errors are only shown to the user and are not rethrown, so the caller cannot
            ' tell the save failed.
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Shared Function ReadConfig2(Conffilepath As String) As ConfigModel
        ' Starting from a fresh model means keys missing from the file keep their defaults. If a
        ' key appears twice, the later line wins.
        Dim mConfig1 As New ConfigModel()

        '读取配置函数 ReadConfig2
        '关键：通过类型字符串判断，确保赋值类型正确（Int32/String/Boolean 都要处理）
        '每行必须包含 '=' 号，且键名必须对应 ConfigModel 中的属性名，格式才是有效的。'=前面的字符串跟属性名称一样的，后面的值就赋值给属性，根据属性的类型将赋值的数值转换成正确类型的
        '读取所有行import System.IO，引用命名空间
        '遍历每行
        '跳过无效行（不含 = 的行，如空行）'分割键值对
        '通过反射获取 ConfigModel 的属性（属性名 = 配置文件的键）'属性存在才赋值
        '暂存为object类型(inttoobject/stringtoobject/boolantoobject) ,按类型正确赋值
        For Each line As String In File.ReadAllLines(Conffilepath)
            Dim parts As String() = line.Split({"="c}, 2)
            ' Split at the first '=' only, so a value that itself contains '=' (e.g. "mNV=a=b"
            ' gives "a=b") is kept; a line without '=' is skipped. "key=" gives an empty value.
            If parts.Length <> 2 Then Continue For
            Dim key As String = parts(0)
            Dim value As String = parts(1)
            'parts(0) => key

            Dim mProp As PropertyInfo = mConfig1.GetType().GetProperty(key)
            ' GetProperty matches case-sensitively, and the key is not trimmed, so "mLanguage =en"
            ' matches nothing and is ignored, as are unknown keys.
            If mProp IsNot Nothing Then
                ' Every ConfigModel property is Int32, String or Boolean, so each property falls
                ' into one of these cases.
                Select Case mProp.PropertyType.Name
                    Case "Int32"
                        ' A non-numeric or empty value makes Convert.ToInt32 throw, and nothing
                        ' here catches it, so loading stops with the exception.
                        mProp.SetValue(mConfig1, Convert.ToInt32(value))
                    Case "String"
                        ' The value is kept exactly as written, so mNV's single-space default
                        ' survives a save and reload as " ".
                        mProp.SetValue(mConfig1, value)
                    Case "Boolean"
                        mProp.SetValue(mConfig1, Convert.ToBoolean(value))
                End Select
            End If
            'parts(1) => value

        Next


        Return mConfig1
    End Function

End Class
