Partial Public Class Language_zh

#Region "网址"

    ''' <summary>
    ''' Each property is auto-implemented with no initializer, so it reads as Nothing until a value
    ''' is assigned; code that shows or joins these strings must handle Nothing. Because the
    ''' properties are Overridable, a derived class can override one and return its own value
    ''' instead of the stored one.
    ''' </summary>
    Public Overridable Property 购买URL As String
    Public Overridable Property 升级下载TDO1URL As String
    Public Overridable Property 升级下载TDO2URL As String
    Public Overridable Property 升级下载TDO3URL As String

    Public Overridable Property 建议URL As String
    Public Overridable Property 拓展包URL As String
    Public Overridable Property 什么叫单机激活URL As String
    Public Overridable Property 公告URL As String

    Public Overridable Property AI_kimi_URL As String
    Public Overridable Property AI_wenxinyyiyan_URL As String

    Public Overridable Property 智能更名输出结果URL As String

    Public Overridable Property 创建三视图在线文档URL As String
    Public Overridable Property 集成式与接口式的区别URL As String

    Public Overridable Property TDO辞典URL As String

    Public Overridable Property 实体清单在线文档URL As String


    Public Overridable Property 安装包URL As String
    Public Overridable Property 服务器列表URL As String

    Public Overridable Property 共享类库在线文档URL As String

    Public Overridable Property 圆孔统计在线文档URL As String

    Public Overridable Property 组队模块在线文档URL As String

#End Region

#Region "属性-批处理"
    ''' <summary>
    ''' Same rule as the web addresses: every batch task name starts as Nothing and keeps whatever
    ''' value was last assigned.
    ''' </summary>
    Public Overridable Property 批处理PDF与DWG导出 As String
    Public Overridable Property 批处理替换图框 As String
    Public Overridable Property 批处理工程图绘图标准 As String
    Public Overridable Property 批处理引用修复 As String
    Public Overridable Property 批处理智能更名 As String

    Public Overridable Property 批处理保存STEP As String
    Public Overridable Property 批处理钣金展开 As String
    Public Overridable Property 批处理部件入库 As String
    Public Overridable Property 批处理钣金排版工程图 As String

    Public Overridable Property 批处理部件绘图标准 As String
    Public Overridable Property 批处理部件缩略图 As String
#End Region

#Region "属性-提示消息"

    ''' <summary>
    ''' Message texts follow the same rule. A property that is never assigned stays Nothing, so
    ''' showing it gives an empty or missing message.
    ''' </summary>
    Public Overridable Property 获取主板SN编码出错 As String
    Public Overridable Property 获取CPUID出错 As String
    Public Overridable Property 请查看操作引导 As String
    Public Overridable Property 请先保存数据来源到 As String
    Public Overridable Property 本地配置文件备份缺失 As String
    Public Overridable Property 代号7元素序列必须包含工号 As String
    Public Overridable Property 请先填写参数行 As String
    Public Overridable Property 描述 As String
    Public Overridable Property 请选择类目 As String
    Public Overridable Property 记录类 As String
    Public Overridable Property 文件类 As String
    Public Overridable Property 圆孔规格数量必须添加 As String
    Public Overridable Property 请输入数量 As String
    Public Overridable Property 请输入一个大于0的整数 As String
    Public Overridable Property 输入错误 As String
    Public Overridable Property SW系统清单与附件清单存在重复请移除重复再试 As String
    Public Overridable Property 已导出文件数量是 As String
    Public Overridable Property 请从取号系统的设置中修改到单机取号否则应配置好服务器 As String
    Public Overridable Property 查不到订单信息的联络方式将不做处理 As String

    Public Overridable Property 您已超过最大下载次数限制 As String
    Public Overridable Property 注册成功您的手机验证码也是SWTDO登录密码 As String
    Public Overridable Property 秒后重新发送 As String
    Public Overridable Property 获取验证码 As String
    Public Overridable Property 验证码不合法 As String
    Public Overridable Property 邮箱地址不合法 As String
    Public Overridable Property 手机号码不合法 As String

    Public Overridable Property 防火墙为何报警URL As String
    Public Overridable Property 验证码也是TDO登录密码 As String
    Public Overridable Property 选型加速 As String
    Public Overridable Property SWTDO安装引导文件名 As String
    Public Overridable Property 安装引导文本 As String

#End Region

End Class
