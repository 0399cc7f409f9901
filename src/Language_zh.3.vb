Partial Public Class Language_zh
    ''' <summary>
    ''' Every property here is an auto-implemented String with no initial value, so it reads Nothing
    ''' until something assigns it. Code that shows or joins these texts must allow for Nothing as
    ''' well as an empty string. Each is Overridable, so a derived class can supply its own text by
    ''' overriding the getter instead of assigning a value.
    ''' </summary>
    Public Overridable Property 请明日再试 As String
    Public Overridable Property 请重启 As String
    Public Overridable Property 请重启软件 As String
    Public Overridable Property 月付订单无法注册当前计算机 As String
    Public Overridable Property 发现新版本 As String
    Public Overridable Property 许可验证失败 As String
    Public Overridable Property 原始密码不能为空 As String
    Public Overridable Property 新密码不能为空 As String
    Public Overridable Property 两次密码输入不一致 As String
    Public Overridable Property 注册成功 As String
    Public Overridable Property 注册失败 As String
    Public Overridable Property 请重新登陆 As String
    Public Overridable Property 请勿重复 As String

    Public Overridable Property 项目卡标题 As String
    Public Overridable Property 项目卡标题企业版 As String

    ''' <summary>
    ''' Most commands have two members: the bare name holds the command's label and the name ending
    ''' in 说明 holds its help text. Adding a command means adding both, spelled the same apart from
    ''' that suffix.
    ''' </summary>
    Public Overridable Property 快捷取号 As String
    Public Overridable Property 快捷取号说明 As String

    Public Overridable Property 随机着色 As String
    Public Overridable Property 随机着色说明 As String

    Public Overridable Property 部件加速 As String
    Public Overridable Property 部件加速说明 As String

    Public Overridable Property 工程图输出 As String
    Public Overridable Property 工程图输出说明 As String

    Public Overridable Property 创建三视图 As String
    Public Overridable Property 创建三视图说明 As String

    Public Overridable Property 钣金输出 As String
    Public Overridable Property 钣金输出说明 As String
    Public Overridable Property 数模输出 As String
    Public Overridable Property 数模输出说明 As String
    Public Overridable Property 部件系统 As String
    Public Overridable Property 部件系统说明 As String

    Public Overridable Property Prod中心 As String
    Public Overridable Property Prod中心说明 As String

    Public Overridable Property 备份系统 As String
    Public Overridable Property 备份系统说明 As String

    Public Overridable Property 替换图框 As String
    Public Overridable Property 替换图框说明 As String

    Public Overridable Property 绘图标准 As String
    Public Overridable Property 绘图标准说明 As String

    Public Overridable Property 属性管理器 As String
    Public Overridable Property 属性管理器说明 As String

    Public Overridable Property 属性格式化 As String
    Public Overridable Property 属性格式化说明 As String

    Public Overridable Property 代号序列化 As String
    Public Overridable Property 代号序列化说明 As String

    Public Overridable Property 自动更名 As String
    Public Overridable Property 自动更名说明 As String

    Public Overridable Property 取号系统 As String
    Public Overridable Property 取号系统说明 As String

    Public Overridable Property 外挂系统 As String
    Public Overridable Property 外挂系统说明 As String

    Public Overridable Property 打开路径 As String
    Public Overridable Property 打开路径说明 As String

    Public Overridable Property 路径批处理 As String
    Public Overridable Property 路径批处理说明 As String

    Public Overridable Property 环境自检 As String
    Public Overridable Property 环境自检说明 As String

    Public Overridable Property 引用修复 As String
    Public Overridable Property 引用修复说明 As String

    Public Overridable Property 智能AI As String
    Public Overridable Property 智能AI说明 As String
    Public Overridable Property 数模商城 As String
    Public Overridable Property 数模商城说明 As String
    Public Overridable Property 指导与激活 As String
    Public Overridable Property 指导与激活说明 As String
    Public Overridable Property 产品预设 As String
    Public Overridable Property 产品预设说明 As String
    Public Overridable Property 文件集标记 As String
    Public Overridable Property 文件集标记说明 As String
    Public Overridable Property 前端生成 As String
    Public Overridable Property 前端生成说明 As String
    Public Overridable Property 参数化关系式说明 As String
    Public Overridable Property 检入 As String
    Public Overridable Property 检入说明 As String
    Public Overridable Property 检出 As String
    Public Overridable Property 检出说明 As String
    Public Overridable Property 类库 As String
    Public Overridable Property 类库说明 As String
    Public Overridable Property 实体清单 As String
    Public Overridable Property 实体清单说明 As String
    Public Overridable Property 记事本 As String
    Public Overridable Property 记事本说明 As String


    Public Overridable Property SWTDO初始化 As String
    Public Overridable Property SWTDO企业版 As String
    Public Overridable Property SWTDO数据库网络 As String



    Public Overridable Property 数据库网络 As String
    Public Overridable Property 数据库网络说明 As String


    Public Overridable Property 模块注册 As String
    Public Overridable Property 模块注册说明 As String


    Public Overridable Property 系统初始化 As String
    Public Overridable Property 系统初始化说明 As String

    Public Overridable Property 数据后台 As String
    Public Overridable Property 数据后台说明 As String

    Public Overridable Property 圆孔统计 As String
    Public Overridable Property 圆孔统计说明 As String


    Public Overridable Property 注册 As String
    Public Overridable Property 提示 As String
    Public Overridable Property 本命令仅适用于装配和零件 As String
    Public Overridable Property 本命令仅适用于装配 As String
    Public Overridable Property 完成 As String

    Public Overridable Property 零件 As String
    Public Overridable Property 已写入剪贴板 As String
    Public Overridable Property 属性格式化对工程图说明 As String
    Public Overridable Property 如属性已存在值是否保留原值 As String
    Public Overridable Property 格式优先原则 As String


    Public Overridable Property 注意 As String
    ''' <summary>
    ''' The message is split into one property per line, numbered by suffix, rather than held as one
    ''' multi-line string. Each line can be replaced on its own, and the number suffix is the only
    ''' thing that records their order.
    ''' </summary>
    Public Overridable Property 文件占用提示行1 As String
    Public Overridable Property 文件占用提示行2 As String

    ''' <summary>
    ''' This group runs from 0 to 6, seven separate lines in all.
    ''' </summary>
    Public Overridable Property 更名失败提示行0 As String
    Public Overridable Property 更名失败提示行1 As String
    Public Overridable Property 更名失败提示行2 As String
    Public Overridable Property 更名失败提示行3 As String
    Public Overridable Property 更名失败提示行4 As String
    Public Overridable Property 更名失败提示行5 As String
    Public Overridable Property 更名失败提示行6 As String

    Public Overridable Property 属性修改失败提示行0 As String
    Public Overridable Property 属性修改失败提示行1 As String


    Public Overridable Property 本命令仅适用于工程图环境 As String
    Public Overridable Property 无工程图 As String

    Public Overridable Property 请校验模板完整性 As String
    Public Overridable Property 当前Windwos账户并非管理员组 As String

    Public Overridable Property 当前项目的SW文件夹路径不存在 As String

    Public Overridable Property 要关闭其他文档吗 As String
    Public Overridable Property 必须关闭所有文档才可执行 As String

    Public Overridable Property ISsheet判断 As String
    Public Overridable Property 用钣金厚度属性判断是否钣金的判断词 As String


    Public Overridable Property 网络连接性DNS失败服务器证书验证或超时等问题造成的网络认证失败 As String


    Public Overridable Property 当前项目文件夹内存在只读文件 As String
    Public Overridable Property 服务器接口无效 As String


    Public Overridable Property 零件多实体着色提示 As String

    Public Overridable Property SW设计库路径 As String
    Public Overridable Property OneFile路径 As String
    Public Overridable Property 设计库零件路径 As String


End Class
