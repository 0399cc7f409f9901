''' <summary>
''' Hands out one handler per entity type T and creates it on the first request, which also reads
''' the file. The field is Shared in a generic class, so each T caches its own handler.
''' </summary>
Public Class ConfigurationFactory(Of T As {IConfigEntity, Class, New})
    ' 用于存储ConfigHandler实例的私有字段
    Private Shared ConfigHandler As IConfigHandler(Of T)

    ' 用于创建ConfigHandler实例的工厂方法
    Public Shared Function CreateConfigHandler() As IConfigHandler(Of T)
        If ConfigurationFactory(Of T).ConfigHandler Is Nothing Then
            ' 创建ConfigHandler实例并设置默认参数
            ConfigurationFactory(Of T).ConfigHandler = New ConfigHandler(Of T)
        End If

        Return ConfigurationFactory(Of T).ConfigHandler
    End Function
End Class
