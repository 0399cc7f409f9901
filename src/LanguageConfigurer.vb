Public Partial Class Language_en
    Inherits Language_zh

#Region "翻译UI:如下,需在Form中加Language_en变量才能连接得到"

    ''' <summary>
    ''' Each override below is an auto-property with no initializer in this part, so it reads
    ''' Nothing until assigned. Because it overrides, code that holds a Language_zh reference to a
    ''' Language_en object gets this value instead of the base one.
    ''' 组队模块在线文档URL
    ''' </summary>
    Overrides Property 组队模块在线文档URL As String

    ''' <summary>
    ''' 批处理PDF与DWG导出
    ''' </summary>
    Overrides Property 批处理PDF与DWG导出 As String

    ''' <summary>
    ''' 批处理替换图框
    ''' </summary>
    Overrides Property 批处理替换图框 As String

    ''' <summary>
    ''' 批处理工程图绘图标准
    ''' </summary>
    Overrides Property 批处理工程图绘图标准 As String

    ''' <summary>
    ''' 批处理引用修复
    ''' </summary>
    Overrides Property 批处理引用修复 As String

    ''' <summary>
    ''' 批处理智能更名
    ''' </summary>
    Overrides Property 批处理智能更名 As String

    ''' <summary>
    ''' 批处理保存STEP
    ''' </summary>
    Overrides Property 批处理保存STEP As String

    ''' <summary>
    ''' 批处理钣金展开
    ''' </summary>
    Overrides Property 批处理钣金展开 As String

    ''' <summary>
    ''' 批处理部件入库
    ''' </summary>
    Overrides Property 批处理部件入库 As String

    ''' <summary>
    ''' 批处理钣金排版工程图
    ''' </summary>
    Overrides Property 批处理钣金排版工程图 As String

    ''' <summary>
    ''' 批处理部件绘图标准
    ''' </summary>
    Overrides Property 批处理部件绘图标准 As String

    ''' <summary>
    ''' 批处理部件缩略图
    ''' </summary>
    Overrides Property 批处理部件缩略图 As String

    ''' <summary>
    ''' 获取主板SN编码出错
    ''' </summary>
    Overrides Property 获取主板SN编码出错 As String

    ''' <summary>
    ''' 获取CPUID出错
    ''' </summary>
    Overrides Property 获取CPUID出错 As String

    ''' <summary>
    ''' 请查看操作引导
    ''' </summary>
    Overrides Property 请查看操作引导 As String

    ''' <summary>
    ''' 请先保存数据来源到
    ''' </summary>
    Overrides Property 请先保存数据来源到 As String

    ''' <summary>
    ''' 本地配置文件备份缺失
    ''' </summary>
    Overrides Property 本地配置文件备份缺失 As String

    ''' <summary>
    ''' 代号7元素序列必须包含工号
    ''' </summary>
    Overrides Property 代号7元素序列必须包含工号 As String

    ''' <summary>
    ''' 请先填写参数行
    ''' </summary>
    Overrides Property 请先填写参数行 As String

    ''' <summary>
    ''' 描述
    ''' </summary>
    Overrides Property 描述 As String

    ''' <summary>
    ''' 请选择类目
    ''' </summary>
    Overrides Property 请选择类目 As String

    ''' <summary>
    ''' 记录类
    ''' </summary>
    Overrides Property 记录类 As String

    ''' <summary>
    ''' 文件类
    ''' </summary>
    Overrides Property 文件类 As String

    ''' <summary>
    ''' 圆孔规格数量必须添加
    ''' </summary>
    Overrides Property 圆孔规格数量必须添加 As String

    ''' <summary>
    ''' 请输入数量
    ''' </summary>
    Overrides Property 请输入数量 As String

    ''' <summary>
    ''' 请输入一个大于0的整数
    ''' </summary>
    Overrides Property 请输入一个大于0的整数 As String

    ''' <summary>
    ''' 输入错误
    ''' </summary>
    Overrides Property 输入错误 As String

    ''' <summary>
    ''' SW系统清单与附件清单存在重复请移除重复再试
    ''' </summary>
    Overrides Property SW系统清单与附件清单存在重复请移除重复再试 As String

    ''' <summary>
    ''' 已导出文件数量是
    ''' </summary>
    Overrides Property 已导出文件数量是 As String

    ''' <summary>
    ''' 请从取号系统的设置中修改到单机取号否则应配置好服务器
    ''' </summary>
    Overrides Property 请从取号系统的设置中修改到单机取号否则应配置好服务器 As String

    ''' <summary>
    ''' 查不到订单信息的联络方式将不做处理
    ''' </summary>
    Overrides Property 查不到订单信息的联络方式将不做处理 As String

    ''' <summary>
    ''' 您已超过最大下载次数限制
    ''' </summary>
    Overrides Property 您已超过最大下载次数限制 As String

    ''' <summary>
    ''' 注册成功您的手机验证码也是SWTDO登录密码
    ''' </summary>
    Overrides Property 注册成功您的手机验证码也是SWTDO登录密码 As String

    ''' <summary>
    ''' 秒后重新发送
    ''' </summary>
    Overrides Property 秒后重新发送 As String

    ''' <summary>
    ''' 获取验证码
    ''' </summary>
    Overrides Property 获取验证码 As String

    ''' <summary>
    ''' 验证码不合法
    ''' </summary>
    Overrides Property 验证码不合法 As String

    ''' <summary>
    ''' 邮箱地址不合法
    ''' </summary>
    Overrides Property 邮箱地址不合法 As String

    ''' <summary>
    ''' 手机号码不合法
    ''' </summary>
    Overrides Property 手机号码不合法 As String

    ''' <summary>
    ''' 防火墙为何报警URL
    ''' </summary>
    Overrides Property 防火墙为何报警URL As String

    ''' <summary>
    ''' 验证码也是TDO登录密码
    ''' </summary>
    Overrides Property 验证码也是TDO登录密码 As String

    ''' <summary>
    ''' 选型加速
    ''' </summary>
    Overrides Property 选型加速 As String

    ''' <summary>
    ''' SWTDO安装引导文件名
    ''' </summary>
    Overrides Property SWTDO安装引导文件名 As String

    ''' <summary>
    ''' 安装引导文本
    ''' </summary>
    Overrides Property 安装引导文本 As String

#End Region '翻译UI:如上,需在Form中加Language_en变量才能连接得到
End Class

''' <summary>
''' This class overrides nothing, so every member it exposes still comes from Language_zh until
''' overrides are added in this region.
''' </summary>
Public Class Language_ja
    Inherits Language_zh

#Region "翻译UI:如下,需在Form中加Language_en变量才能连接得到"

#End Region '翻译UI:如上,需在Form中加Language_en变量才能连接得到
End Class
