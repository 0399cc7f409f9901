Partial Public Class Word_list

    ''' <summary>
    ''' Every text is a Shared auto-property, so there is one value per application domain and it
    ''' reads as Nothing until a language is loaded. Code that shows a text before loading gets
    ''' Nothing, not an empty string. The setters have no locking, so loading a language while other
    ''' threads are reading can leave texts from two languages mixed.
    ''' </summary>
    Public Shared Property 请明日再试 As String
    Public Shared Property 请重启 As String
    Public Shared Property 请重启软件 As String
    Public Shared Property 月付订单无法注册当前计算机 As String
    Public Shared Property 已退出 As String
    Public Shared Property 登录成功 As String
    Public Shared Property 登录失败 As String
    Public Shared Property 注销设备失败 As String
    Public Shared Property 发现新版本 As String
    Public Shared Property 许可验证失败 As String
    Public Shared Property 原始密码不能为空 As String
    Public Shared Property 新密码不能为空 As String
    Public Shared Property 两次密码输入不一致 As String
    Public Shared Property 注册成功 As String
    Public Shared Property 注册失败 As String
    Public Shared Property 请重新登陆 As String
    Public Shared Property 请勿重复 As String
    ''' <summary>
    ''' Most feature texts come in pairs: a title, then the same name with 说明 appended. When adding
    ''' or removing a feature, change both members so each title keeps its counterpart.
    ''' </summary>
    Public Shared Property 项目卡标题 As String
    Public Shared Property 项目卡标题企业版 As String
    Public Shared Property 快捷取号 As String
    Public Shared Property 快捷取号说明 As String
    Public Shared Property 随机着色 As String
    Public Shared Property 随机着色说明 As String
    Public Shared Property 部件加速 As String
    Public Shared Property 部件加速说明 As String
    Public Shared Property 工程图输出 As String
    Public Shared Property 工程图输出说明 As String
    Public Shared Property 创建三视图 As String
    Public Shared Property 创建三视图说明 As String
    Public Shared Property 钣金输出 As String
    Public Shared Property 钣金输出说明 As String
    Public Shared Property 数模输出 As String
    Public Shared Property 数模输出说明 As String
    Public Shared Property 部件系统 As String
    Public Shared Property 部件系统说明 As String
    Public Shared Property Prod中心 As String
    Public Shared Property Prod中心说明 As String
    Public Shared Property 备份系统 As String
    Public Shared Property 备份系统说明 As String
    Public Shared Property 替换图框 As String
    Public Shared Property 替换图框说明 As String
    Public Shared Property 绘图标准 As String
    Public Shared Property 绘图标准说明 As String
    Public Shared Property 属性管理器 As String
    Public Shared Property 属性管理器说明 As String
    Public Shared Property 属性格式化 As String
    Public Shared Property 属性格式化说明 As String
    Public Shared Property 代号序列化 As String
    Public Shared Property 代号序列化说明 As String
    Public Shared Property 自动更名 As String
    Public Shared Property 自动更名说明 As String
    Public Shared Property 取号系统 As String
    Public Shared Property 取号系统说明 As String
    Public Shared Property 外挂系统 As String
    Public Shared Property 外挂系统说明 As String
    Public Shared Property 打开路径 As String
    Public Shared Property 打开路径说明 As String
    Public Shared Property 路径批处理 As String
    Public Shared Property 路径批处理说明 As String
    Public Shared Property 环境自检 As String
    Public Shared Property 环境自检说明 As String
    Public Shared Property 引用修复 As String
    Public Shared Property 引用修复说明 As String
    Public Shared Property 智能AI As String
    Public Shared Property 智能AI说明 As String
    Public Shared Property 数模商城 As String
    Public Shared Property 数模商城说明 As String
    Public Shared Property 指导与激活 As String
    Public Shared Property 指导与激活说明 As String
    Public Shared Property 产品预设 As String
    Public Shared Property 产品预设说明 As String
    Public Shared Property 文件集标记 As String
    Public Shared Property 文件集标记说明 As String
    Public Shared Property 前端生成 As String
    Public Shared Property 前端生成说明 As String
    Public Shared Property 检入 As String
    Public Shared Property 检入说明 As String
    Public Shared Property 检出 As String
    Public Shared Property 检出说明 As String
    Public Shared Property 类库 As String
    Public Shared Property 类库说明 As String
    Public Shared Property 实体清单 As String
    Public Shared Property 实体清单说明 As String
    Public Shared Property 记事本 As String
    Public Shared Property 记事本说明 As String
    Public Shared Property SWTDO初始化 As String
    Public Shared Property SWTDO企业版 As String
    Public Shared Property SWTDO数据库网络 As String
    Public Shared Property 数据库网络 As String
    Public Shared Property 数据库网络说明 As String
    Public Shared Property 模块注册 As String
    Public Shared Property 模块注册说明 As String
    Public Shared Property 系统初始化 As String
    Public Shared Property 系统初始化说明 As String
    Public Shared Property 数据后台 As String
    Public Shared Property 数据后台说明 As String
    Public Shared Property 圆孔统计 As String
    Public Shared Property 圆孔统计说明 As String
    Public Shared Property 注册 As String
    Public Shared Property 提示 As String
    Public Shared Property 本命令仅适用于装配和零件 As String
    Public Shared Property 本命令仅适用于装配 As String
    Public Shared Property 完成 As String
    Public Shared Property 零件 As String
    Public Shared Property 已写入剪贴板 As String
    Public Shared Property 属性格式化对工程图说明 As String
    Public Shared Property 如属性已存在值是否保留原值 As String
    Public Shared Property 格式优先原则 As String
    Public Shared Property 注意 As String
    ''' <summary>
    ''' Multi-line messages are split into numbered properties, one per line, and the suffix gives
    ''' the line order. 文件占用提示行 starts at 1 while 更名失败提示行 and 属性修改失败提示行 start at 0, so a numbering
    ''' gap must not be read as a missing line.
    ''' </summary>
    Public Shared Property 文件占用提示行1 As String
    Public Shared Property 文件占用提示行2 As String
    Public Shared Property 更名失败提示行0 As String
    Public Shared Property 更名失败提示行1 As String
    Public Shared Property 更名失败提示行2 As String
    Public Shared Property 更名失败提示行3 As String
    Public Shared Property 更名失败提示行4 As String
    Public Shared Property 更名失败提示行5 As String
    Public Shared Property 更名失败提示行6 As String
    Public Shared Property 属性修改失败提示行0 As String
    Public Shared Property 属性修改失败提示行1 As String
    Public Shared Property 本命令仅适用于工程图环境 As String
    Public Shared Property 无工程图 As String
    Public Shared Property 请校验模板完整性 As String
    Public Shared Property 当前Windwos账户并非管理员组 As String
    Public Shared Property 当前项目的SW文件夹路径不存在 As String
    Public Shared Property 要关闭其他文档吗 As String
    Public Shared Property 必须关闭所有文档才可执行 As String
    Public Shared Property ISsheet判断 As String
    Public Shared Property 用钣金厚度属性判断是否钣金的判断词 As String
    Public Shared Property 网络连接性DNS失败服务器证书验证或超时等问题造成的网络认证失败 As String
    Public Shared Property 当前项目文件夹内存在只读文件 As String
    Public Shared Property 服务器接口无效 As String
    Public Shared Property 零件多实体着色提示 As String
    ''' <summary>
    ''' These are plain settable Strings like every other member here, so they are also Nothing
    ''' until assigned.
    ''' </summary>
    Public Shared Property SW设计库路径 As String
    Public Shared Property OneFile路径 As String

End Class
