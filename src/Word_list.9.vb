Partial Public Class Word_list
    ''' <summary>
    ''' All texts here are Shared, so one copy serves every form in the process. None has an
    ''' initializer: each reads Nothing until run-time code assigns it, and concatenating Nothing in
    ''' VB yields an empty string rather than an error.
    ''' </summary>
    Public Shared Property 服务器列表URL As String
    Public Shared Property 共享类库在线文档URL As String
    Public Shared Property 圆孔统计在线文档URL As String
    Public Shared Property 组队模块在线文档URL As String
    '处理中线程
    Public Shared Property 批处理PDF与DWG导出 As String
    Public Shared Property 批处理替换图框 As String
    Public Shared Property 批处理工程图绘图标准 As String
    Public Shared Property 批处理引用修复 As String
    Public Shared Property 批处理智能更名 As String
    Public Shared Property 批处理保存STEP As String
    Public Shared Property 批处理钣金展开 As String
    Public Shared Property 批处理部件入库 As String
    Public Shared Property 批处理钣金排版工程图 As String
    Public Shared Property 批处理部件绘图标准 As String
    Public Shared Property 批处理部件缩略图 As String

    '--硬件变动--------------------------------------------------------------------------------------------------------------
    Public Shared Property 获取主板SN编码出错 As String
    Public Shared Property 获取CPUID出错 As String

    Public Shared Property 请查看操作引导 As String
    Public Shared Property 请先保存数据来源到 As String
    Public Shared Property 本地配置文件备份缺失 As String
    Public Shared Property 代号7元素序列必须包含工号 As String
    Public Shared Property 请先填写参数行 As String
    Public Shared Property 描述 As String
    Public Shared Property 请选择类目 As String
    '--记录类、文件类--
    Public Shared Property 记录类 As String
    Public Shared Property 文件类 As String

    Public Shared Property 圆孔规格数量必须添加 As String

    ''' <summary>
    ''' These three texts belong to one input check, yet each must be assigned on its own, since
    ''' none falls back on another.
    ''' </summary>
    Public Shared Property 请输入数量 As String
    Public Shared Property 请输入一个大于0的整数 As String
    Public Shared Property 输入错误 As String

    Public Shared Property SW系统清单与附件清单存在重复请移除重复再试 As String

    Public Shared Property 已导出文件数量是 As String
    Public Shared Property 请从取号系统的设置中修改到单机取号否则应配置好服务器 As String


    Public Shared Property 查不到订单信息的联络方式将不做处理 As String
    Public Shared Property 您已超过最大下载次数限制 As String

    '登录相关
    Public Shared Property 注册成功您的手机验证码也是SWTDO登录密码 As String
    Public Shared Property 秒后重新发送 As String
    Public Shared Property 获取验证码 As String
    Public Shared Property 验证码不合法 As String
    Public Shared Property 邮箱地址不合法 As String
    Public Shared Property 手机号码不合法 As String
    Public Shared Property 防火墙为何报警URL As String


    Public Shared Property 验证码也是TDO登录密码 As String

    '云账户资源数量
    Public Shared Property 选型加速 As String

    Public Shared Property SWTDO安装引导文件名 As String

    Public Shared Property 安装引导文本 As String

End Class
