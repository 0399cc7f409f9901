Partial Public Class Language_en
    Inherits Language_zh

    ''' <summary>
    ''' 请明日再试
    ''' </summary>
    ''' <summary>
    ''' Every property in this class overrides a Language_zh member and only reads or writes its own
    ''' backing field. Callers holding a Language_zh reference therefore get these values, and the
    ''' base getter is never called for any text overridden here.
    ''' </summary>
    Public Overrides Property 请明日再试 As String
        Get
            ' Returns whatever was last stored, including Nothing or an empty string. No fallback
            ' to another text happens here, so an empty value reaches the caller unchanged.
            Return _请明日再试
        End Get
        Set(value As String)
            ' The value is stored exactly as given, with no trimming, null check or change event.
            ' A string that was already read and shown stays as it was until the caller reads the
            ' property again.
            _请明日再试 = value
        End Set
    End Property
    Private _请明日再试 As String = "Please try again tomorrow."

    ''' <summary>
    ''' 请重启
    ''' </summary>
    Public Overrides Property 请重启 As String
        Get
            Return _请重启
        End Get
        Set(value As String)
            _请重启 = value
        End Set
    End Property
    Private _请重启 As String = "Restart"

    ''' <summary>
    ''' 请重启软件
    ''' </summary>
    Public Overrides Property 请重启软件 As String
        Get
            Return _请重启软件
        End Get
        Set(value As String)
            _请重启软件 = value
        End Set
    End Property
    Private _请重启软件 As String = "Please restart the software"

    ''' <summary>
    ''' 月付订单无法注册当前计算机
    ''' </summary>
    Public Overrides Property 月付订单无法注册当前计算机 As String
        Get
            Return _月付订单无法注册当前计算机
        End Get
        Set(value As String)
            _月付订单无法注册当前计算机 = value
        End Set
    End Property
    Private _月付订单无法注册当前计算机 As String = "Monthly fee order cannot register the current computer."

    ''' <summary>
    ''' 发现新版本
    ''' </summary>
    Public Overrides Property 发现新版本 As String
        Get
            Return _发现新版本
        End Get
        Set(value As String)
            _发现新版本 = value
        End Set
    End Property
    Private _发现新版本 As String = "New version detected."

    ''' <summary>
    ''' 许可验证失败
    ''' </summary>
    ''' <summary>
    ''' Licence, login and registration messages such as this one are plain strings with no
    ''' placeholders handled by this class. Any formatting of values into them is left to the
    ''' caller.
    ''' </summary>
    Public Overrides Property 许可验证失败 As String
        Get
            Return _许可验证失败
        End Get
        Set(value As String)
            _许可验证失败 = value
        End Set
    End Property
    Private _许可验证失败 As String = "License verification failed."

    ''' <summary>
    ''' 原始密码不能为空
    ''' </summary>
    ''' <summary>
    ''' 原始密码不能为空 and 新密码不能为空 are separate messages. Each can be replaced without touching the
    ''' mismatch message in 两次密码输入不一致.
    ''' </summary>
    Public Overrides Property 原始密码不能为空 As String
        Get
            Return _原始密码不能为空
        End Get
        Set(value As String)
            _原始密码不能为空 = value
        End Set
    End Property
    Private _原始密码不能为空 As String = "The original password cannot be empty."

    ''' <summary>
    ''' 新密码不能为空
    ''' </summary>
    Public Overrides Property 新密码不能为空 As String
        Get
            Return _新密码不能为空
        End Get
        Set(value As String)
            _新密码不能为空 = value
        End Set
    End Property
    Private _新密码不能为空 As String = "New password cannot be empty"

    ''' <summary>
    ''' 两次密码输入不一致
    ''' </summary>
    Public Overrides Property 两次密码输入不一致 As String
        Get
            Return _两次密码输入不一致
        End Get
        Set(value As String)
            _两次密码输入不一致 = value
        End Set
    End Property
    Private _两次密码输入不一致 As String = "Two password entries are inconsistent"

    ''' <summary>
    ''' 注册成功
    ''' </summary>
    ''' <summary>
    ''' 注册成功 and 注册失败 are independent fields. Setting the success text to an empty string does not
    ''' affect the failure text.
    ''' </summary>
    Public Overrides Property 注册成功 As String
        Get
            Return _注册成功
        End Get
        Set(value As String)
            _注册成功 = value
        End Set
    End Property
    Private _注册成功 As String = "Registration is successful"

    ''' <summary>
    ''' 注册失败
    ''' </summary>
    Public Overrides Property 注册失败 As String
        Get
            Return _注册失败
        End Get
        Set(value As String)
            _注册失败 = value
        End Set
    End Property
    Private _注册失败 As String = "Registration failed"

    ''' <summary>
    ''' 请重新登陆
    ''' </summary>
    Public Overrides Property 请重新登陆 As String
        Get
            Return _请重新登陆
        End Get
        Set(value As String)
            _请重新登陆 = value
        End Set
    End Property
    Private _请重新登陆 As String = "Please log back in"

    ''' <summary>
    ''' 请勿重复
    ''' </summary>
    Public Overrides Property 请勿重复 As String
        Get
            Return _请勿重复
        End Get
        Set(value As String)
            _请勿重复 = value
        End Set
    End Property
    Private _请勿重复 As String = "Please do not repeat"

    ''' <summary>
    ''' 项目卡标题
    ''' </summary>
    ''' <summary>
    ''' The standard and 企业版 card titles are separate values. Setting one leaves the other as it
    ''' was.
    ''' </summary>
    Public Overrides Property 项目卡标题 As String
        Get
            Return _项目卡标题
        End Get
        Set(value As String)
            _项目卡标题 = value
        End Set
    End Property
    Private _项目卡标题 As String = "Open source project system"

    ''' <summary>
    ''' 项目卡标题企业版
    ''' </summary>
    Public Overrides Property 项目卡标题企业版 As String
        Get
            Return _项目卡标题企业版
        End Get
        Set(value As String)
            _项目卡标题企业版 = value
        End Set
    End Property
    Private _项目卡标题企业版 As String = "Open source project system-Enterprise"

    ''' <summary>
    ''' 快捷取号
    ''' </summary>
    ''' <summary>
    ''' Each tool has a name property followed by its 说明 description, kept in separate fields.
    ''' Renaming a tool does not change its description, and the reverse holds too.
    ''' </summary>
    Public Overrides Property 快捷取号 As String
        Get
            Return _快捷取号
        End Get
        Set(value As String)
            _快捷取号 = value
        End Set
    End Property
    Private _快捷取号 As String = "Quick Take Number"

    ''' <summary>
    ''' 快捷取号说明
    ''' </summary>
    Public Overrides Property 快捷取号说明 As String
        Get
            Return _快捷取号说明
        End Get
        Set(value As String)
            _快捷取号说明 = value
        End Set
    End Property
    Private _快捷取号说明 As String = "To quickly obtain the order of parts in the working area after their assembly"

    ''' <summary>
    ''' 随机着色
    ''' </summary>
    Public Overrides Property 随机着色 As String
        Get
            Return _随机着色
        End Get
        Set(value As String)
            _随机着色 = value
        End Set
    End Property
    Private _随机着色 As String = "Randomly color"

    ''' <summary>
    ''' 随机着色说明
    ''' </summary>
    Public Overrides Property 随机着色说明 As String
        Get
            Return _随机着色说明
        End Get
        Set(value As String)
            _随机着色说明 = value
        End Set
    End Property
    Private _随机着色说明 As String = "Random coloring of faces or bodies of parts for easy delineation"

    ''' <summary>
    ''' 部件加速
    ''' </summary>
    Public Overrides Property 部件加速 As String
        Get
            Return _部件加速
        End Get
        Set(value As String)
            _部件加速 = value
        End Set
    End Property
    Private _部件加速 As String = "component acceleration"

    ''' <summary>
    ''' 部件加速说明
    ''' </summary>
    Public Overrides Property 部件加速说明 As String
        Get
            Return _部件加速说明
        End Get
        Set(value As String)
            _部件加速说明 = value
        End Set
    End Property
    Private _部件加速说明 As String = "Improving the commonality of components"

    ''' <summary>
    ''' 工程图输出
    ''' </summary>
    Public Overrides Property 工程图输出 As String
        Get
            Return _工程图输出
        End Get
        Set(value As String)
            _工程图输出 = value
        End Set
    End Property
    Private _工程图输出 As String = "Engineering drawing output"

    ''' <summary>
    ''' 工程图输出说明
    ''' </summary>
    Public Overrides Property 工程图输出说明 As String
        Get
            Return _工程图输出说明
        End Get
        Set(value As String)
            _工程图输出说明 = value
        End Set
    End Property
    Private _工程图输出说明 As String = "One click switch to print and output drawings"

    ''' <summary>
    ''' 创建三视图
    ''' </summary>
    Public Overrides Property 创建三视图 As String
        Get
            Return _创建三视图
        End Get
        Set(value As String)
            _创建三视图 = value
        End Set
    End Property
    Private _创建三视图 As String = "Create three views"

    ''' <summary>
    ''' 创建三视图说明
    ''' </summary>
    Public Overrides Property 创建三视图说明 As String
        Get
            Return _创建三视图说明
        End Get
        Set(value As String)
            _创建三视图说明 = value
        End Set
    End Property
    Private _创建三视图说明 As String = "Optimizing the creation of three views"

    ''' <summary>
    ''' 钣金输出
    ''' </summary>
    Public Overrides Property 钣金输出 As String
        Get
            Return _钣金输出
        End Get
        Set(value As String)
            _钣金输出 = value
        End Set
    End Property
    Private _钣金输出 As String = "Sheet metal output"

    ''' <summary>
    ''' 钣金输出说明
    ''' </summary>
    Public Overrides Property 钣金输出说明 As String
        Get
            Return _钣金输出说明
        End Get
        Set(value As String)
            _钣金输出说明 = value
        End Set
    End Property
    Private _钣金输出说明 As String = "One click switch to output flat or drawing of sheet metal parts"

    ''' <summary>
    ''' 数模输出
    ''' </summary>
    Public Overrides Property 数模输出 As String
        Get
            Return _数模输出
        End Get
        Set(value As String)
            _数模输出 = value
        End Set
    End Property
    Private _数模输出 As String = "digital modeling output"

    ''' <summary>
    ''' 数模输出说明
    ''' </summary>
    Public Overrides Property 数模输出说明 As String
        Get
            Return _数模输出说明
        End Get
        Set(value As String)
            _数模输出说明 = value
        End Set
    End Property
    Private _数模输出说明 As String = "One click switch to drawing and material indication"

    ''' <summary>
    ''' 部件系统
    ''' </summary>
    Public Overrides Property 部件系统 As String
        Get
            Return _部件系统
        End Get
        Set(value As String)
            _部件系统 = value
        End Set
    End Property
    Private _部件系统 As String = "component system"

    ''' <summary>
    ''' 部件系统说明
    ''' </summary>
    Public Overrides Property 部件系统说明 As String
        Get
            Return _部件系统说明
        End Get
        Set(value As String)
            _部件系统说明 = value
        End Set
    End Property
    Private _部件系统说明 As String = "Component relationship and interface management"

    ''' <summary>
    ''' Prod中心
    ''' </summary>
    Public Overrides Property Prod中心 As String
        Get
            Return _Prod中心
        End Get
        Set(value As String)
            _Prod中心 = value
        End Set
    End Property
    Private _Prod中心 As String = "Prod center"

    ''' <summary>
    ''' Prod中心说明
    ''' </summary>
    Public Overrides Property Prod中心说明 As String
        Get
            Return _Prod中心说明
        End Get
        Set(value As String)
            _Prod中心说明 = value
        End Set
    End Property
    Private _Prod中心说明 As String = "Operational support for production documents"

    ''' <summary>
    ''' 备份系统
    ''' </summary>
    Public Overrides Property 备份系统 As String
        Get
            Return _备份系统
        End Get
        Set(value As String)
            _备份系统 = value
        End Set
    End Property
    Private _备份系统 As String = "Backup system"

    ''' <summary>
    ''' 备份系统说明
    ''' </summary>
    Public Overrides Property 备份系统说明 As String
        Get
            Return _备份系统说明
        End Get
        Set(value As String)
            _备份系统说明 = value
        End Set
    End Property
    Private _备份系统说明 As String = "Backup recovery control"

    ''' <summary>
    ''' 替换图框
    ''' </summary>
    Public Overrides Property 替换图框 As String
        Get
            Return _替换图框
        End Get
        Set(value As String)
            _替换图框 = value
        End Set
    End Property
    Private _替换图框 As String = "replace frame"

    ''' <summary>
    ''' 替换图框说明
    ''' </summary>
    Public Overrides Property 替换图框说明 As String
        Get
            Return _替换图框说明
        End Get
        Set(value As String)
            _替换图框说明 = value
        End Set
    End Property
    Private _替换图框说明 As String = "Replace multiple blank drawings with frames with one click"

    ''' <summary>
    ''' 绘图标准
    ''' </summary>
    Public Overrides Property 绘图标准 As String
        Get
            Return _绘图标准
        End Get
        Set(value As String)
            _绘图标准 = value
        End Set
    End Property
    Private _绘图标准 As String = "drawing standard"

    ''' <summary>
    ''' 绘图标准说明
    ''' </summary>
    Public Overrides Property 绘图标准说明 As String
        Get
            Return _绘图标准说明
        End Get
        Set(value As String)
            _绘图标准说明 = value
        End Set
    End Property
    Private _绘图标准说明 As String = "Drawing content and layout standardization"

    ''' <summary>
    ''' 属性管理器
    ''' </summary>
    Public Overrides Property 属性管理器 As String
        Get
            Return _属性管理器
        End Get
        Set(value As String)
            _属性管理器 = value
        End Set
    End Property
    Private _属性管理器 As String = "Attribute Manager"

    ''' <summary>
    ''' 属性管理器说明
    ''' </summary>
    Public Overrides Property 属性管理器说明 As String
        Get
            Return _属性管理器说明
        End Get
        Set(value As String)
            _属性管理器说明 = value
        End Set
    End Property
    Private _属性管理器说明 As String = "Smart Selection of Software Attribute Tags"

    ''' <summary>
    ''' 属性格式化
    ''' </summary>
    Public Overrides Property 属性格式化 As String
        Get
            Return _属性格式化
        End Get
        Set(value As String)
            _属性格式化 = value
        End Set
    End Property
    Private _属性格式化 As String = "attribute formatting"

    ''' <summary>
    ''' 属性格式化说明
    ''' </summary>
    Public Overrides Property 属性格式化说明 As String
        Get
            Return _属性格式化说明
        End Get
        Set(value As String)
            _属性格式化说明 = value
        End Set
    End Property
    Private _属性格式化说明 As String = "Equipping parts with unified attributes"

    ''' <summary>
    ''' 代号序列化
    ''' </summary>
    Public Overrides Property 代号序列化 As String
        Get
            Return _代号序列化
        End Get
        Set(value As String)
            _代号序列化 = value
        End Set
    End Property
    Private _代号序列化 As String = "model encoding"

    ''' <summary>
    ''' 代号序列化说明
    ''' </summary>
    Public Overrides Property 代号序列化说明 As String
        Get
            Return _代号序列化说明
        End Get
        Set(value As String)
            _代号序列化说明 = value
        End Set
    End Property
    Private _代号序列化说明 As String = "Part naming, serialization, and standardization of codes"

    ''' <summary>
    ''' 自动更名
    ''' </summary>
    Public Overrides Property 自动更名 As String
        Get
            Return _自动更名
        End Get
        Set(value As String)
            _自动更名 = value
        End Set
    End Property
    Private _自动更名 As String = "Automatic renaming"

    ''' <summary>
    ''' 自动更名说明
    ''' </summary>
    Public Overrides Property 自动更名说明 As String
        Get
            Return _自动更名说明
        End Get
        Set(value As String)
            _自动更名说明 = value
        End Set
    End Property
    Private _自动更名说明 As String = "File name batch regulation renaming"

    ''' <summary>
    ''' 取号系统
    ''' </summary>
    Public Overrides Property 取号系统 As String
        Get
            Return _取号系统
        End Get
        Set(value As String)
            _取号系统 = value
        End Set
    End Property
    Private _取号系统 As String = "Pick-up system"

    ''' <summary>
    ''' 取号系统说明
    ''' </summary>
    Public Overrides Property 取号系统说明 As String
        Get
            Return _取号系统说明
        End Get
        Set(value As String)
            _取号系统说明 = value
        End Set
    End Property
    Private _取号系统说明 As String = "Intelligent management of serial numbers"

    ''' <summary>
    ''' 外挂系统
    ''' </summary>
    Public Overrides Property 外挂系统 As String
        Get
            Return _外挂系统
        End Get
        Set(value As String)
            _外挂系统 = value
        End Set
    End Property
    Private _外挂系统 As String = "Plugin system"

    ''' <summary>
    ''' 外挂系统说明
    ''' </summary>
    Public Overrides Property 外挂系统说明 As String
        Get
            Return _外挂系统说明
        End Get
        Set(value As String)
            _外挂系统说明 = value
        End Set
    End Property
    Private _外挂系统说明 As String = "Plug in registration with SW menu"

    ''' <summary>
    ''' 打开路径
    ''' </summary>
    Public Overrides Property 打开路径 As String
        Get
            Return _打开路径
        End Get
        Set(value As String)
            _打开路径 = value
        End Set
    End Property
    Private _打开路径 As String = "Open Path"

    ''' <summary>
    ''' 打开路径说明
    ''' </summary>
    Public Overrides Property 打开路径说明 As String
        Get
            Return _打开路径说明
        End Get
        Set(value As String)
            _打开路径说明 = value
        End Set
    End Property
    Private _打开路径说明 As String = "Open file storage path for modification"

    ''' <summary>
    ''' 路径批处理
    ''' </summary>
    Public Overrides Property 路径批处理 As String
        Get
            Return _路径批处理
        End Get
        Set(value As String)
            _路径批处理 = value
        End Set
    End Property
    Private _路径批处理 As String = "Path batch processing"

    ''' <summary>
    ''' 路径批处理说明
    ''' </summary>
    Public Overrides Property 路径批处理说明 As String
        Get
            Return _路径批处理说明
        End Get
        Set(value As String)
            _路径批处理说明 = value
        End Set
    End Property
    Private _路径批处理说明 As String = "Batch import, export, and modify files from specified directories"

    ''' <summary>
    ''' 环境自检
    ''' </summary>
    Public Overrides Property 环境自检 As String
        Get
            Return _环境自检
        End Get
        Set(value As String)
            _环境自检 = value
        End Set
    End Property
    Private _环境自检 As String = "Environmental Self Test"

    ''' <summary>
    ''' 环境自检说明
    ''' </summary>
    Public Overrides Property 环境自检说明 As String
        Get
            Return _环境自检说明
        End Get
        Set(value As String)
            _环境自检说明 = value
        End Set
    End Property
    Private _环境自检说明 As String = "Network, database, and documentation detection"

    ''' <summary>
    ''' 引用修复
    ''' </summary>
    Public Overrides Property 引用修复 As String
        Get
            Return _引用修复
        End Get
        Set(value As String)
            _引用修复 = value
        End Set
    End Property
    Private _引用修复 As String = "Reference repair"

    ''' <summary>
    ''' 引用修复说明
    ''' </summary>
    Public Overrides Property 引用修复说明 As String
        Get
            Return _引用修复说明
        End Get
        Set(value As String)
            _引用修复说明 = value
        End Set
    End Property
    Private _引用修复说明 As String = "Incompatibility between different versions of SW"

    ''' <summary>
    ''' 智能AI
    ''' </summary>
    Public Overrides Property 智能AI As String
        Get
            Return _智能AI
        End Get
        Set(value As String)
            _智能AI = value
        End Set
    End Property
    Private _智能AI As String = "Intelligent AI"

    ''' <summary>
    ''' 智能AI说明
    ''' </summary>
    Public Overrides Property 智能AI说明 As String
        Get
            Return _智能AI说明
        End Get
        Set(value As String)
            _智能AI说明 = value
        End Set
    End Property
    Private _智能AI说明 As String = "To assist designers in improving work efficiency"

    ''' <summary>
    ''' 数模商城
    ''' </summary>
    Public Overrides Property 数模商城 As String
        Get
            Return _数模商城
        End Get
        Set(value As String)
            _数模商城 = value
        End Set
    End Property
    Private _数模商城 As String = "Digital Mode Mall"

    ''' <summary>
    ''' 数模商城说明
    ''' </summary>
    Public Overrides Property 数模商城说明 As String
        Get
            Return _数模商城说明
        End Get
        Set(value As String)
            _数模商城说明 = value
        End Set
    End Property
    Private _数模商城说明 As String = "Obtaining standard information for industry parts"

    ''' <summary>
    ''' 产品预设
    ''' </summary>
    Public Overrides Property 产品预设 As String
        Get
            Return _产品预设
        End Get
        Set(value As String)
            _产品预设 = value
        End Set
    End Property
    Private _产品预设 As String = "Product preset"

    ''' <summary>
    ''' 产品预设说明
    ''' </summary>
    Public Overrides Property 产品预设说明 As String
        Get
            Return _产品预设说明
        End Get
        Set(value As String)
            _产品预设说明 = value
        End Set
    End Property
    Private _产品预设说明 As String = "Pre configured process codes and attribute values"

    ''' <summary>
    ''' 文件集标记
    ''' </summary>
    Public Overrides Property 文件集标记 As String
        Get
            Return _文件集标记
        End Get
        Set(value As String)
            _文件集标记 = value
        End Set
    End Property
    Private _文件集标记 As String = "File Set Tag"

    ''' <summary>
    ''' 文件集标记说明
    ''' </summary>
    Public Overrides Property 文件集标记说明 As String
        Get
            Return _文件集标记说明
        End Get
        Set(value As String)
            _文件集标记说明 = value
        End Set
    End Property
    Private _文件集标记说明 As String = "Variable name matching import"

    ''' <summary>
    ''' 前端生成
    ''' </summary>
    Public Overrides Property 前端生成 As String
        Get
            Return _前端生成
        End Get
        Set(value As String)
            _前端生成 = value
        End Set
    End Property
    Private _前端生成 As String = "Front end generation"

    ''' <summary>
    ''' 前端生成说明
    ''' </summary>
    Public Overrides Property 前端生成说明 As String
        Get
            Return _前端生成说明
        End Get
        Set(value As String)
            _前端生成说明 = value
        End Set
    End Property
    Private _前端生成说明 As String = "tool with its client node"

    ''' <summary>
    ''' 参数化关系式说明
    ''' </summary>
    ''' <summary>
    ''' Only the description of this tool is overridden in this class. No title property for it sits
    ''' beside it here.
    ''' </summary>
    Public Overrides Property 参数化关系式说明 As String
        Get
            Return _参数化关系式说明
        End Get
        Set(value As String)
            _参数化关系式说明 = value
        End Set
    End Property
    Private _参数化关系式说明 As String = "Parameterized Relationship Expression"

    ''' <summary>
    ''' 指导与激活
    ''' </summary>
    Public Overrides Property 指导与激活 As String
        Get
            Return _指导与激活
        End Get
        Set(value As String)
            _指导与激活 = value
        End Set
    End Property
    Private _指导与激活 As String = "Guidance and Activation"

    ''' <summary>
    ''' 指导与激活说明
    ''' </summary>
    Public Overrides Property 指导与激活说明 As String
        Get
            Return _指导与激活说明
        End Get
        Set(value As String)
            _指导与激活说明 = value
        End Set
    End Property
    Private _指导与激活说明 As String = "Usage Guidelines and Component Registration"

    ''' <summary>
    ''' 检入
    ''' </summary>
    Public Overrides Property 检入 As String
        Get
            Return _检入
        End Get
        Set(value As String)
            _检入 = value
        End Set
    End Property
    Private _检入 As String = "check in"

    ''' <summary>
    ''' 检入说明
    ''' </summary>
    Public Overrides Property 检入说明 As String
        Get
            Return _检入说明
        End Get
        Set(value As String)
            _检入说明 = value
        End Set
    End Property
    Private _检入说明 As String = "A critical part of the check-in and check-out system"

    ''' <summary>
    ''' 检出
    ''' </summary>
    Public Overrides Property 检出 As String
        Get
            Return _检出
        End Get
        Set(value As String)
            _检出 = value
        End Set
    End Property
    Private _检出 As String = "Checkout"

    ''' <summary>
    ''' 检出说明
    ''' </summary>
    Public Overrides Property 检出说明 As String
        Get
            Return _检出说明
        End Get
        Set(value As String)
            _检出说明 = value
        End Set
    End Property
    Private _检出说明 As String = "Enabling file reuse as part of type libraries"

    ''' <summary>
    ''' 类库
    ''' </summary>
    Public Overrides Property 类库 As String
        Get
            Return _类库
        End Get
        Set(value As String)
            _类库 = value
        End Set
    End Property
    Private _类库 As String = "Class library"

    ''' <summary>
    ''' 类库说明
    ''' </summary>
    Public Overrides Property 类库说明 As String
        Get
            Return _类库说明
        End Get
        Set(value As String)
            _类库说明 = value
        End Set
    End Property
    Private _类库说明 As String = "Visual management of model resources"

    ''' <summary>
    ''' 实体清单
    ''' </summary>
    Public Overrides Property 实体清单 As String
        Get
            Return _实体清单
        End Get
        Set(value As String)
            _实体清单 = value
        End Set
    End Property
    Private _实体清单 As String = "Entity List"

    ''' <summary>
    ''' 实体清单说明
    ''' </summary>
    Public Overrides Property 实体清单说明 As String
        Get
            Return _实体清单说明
        End Get
        Set(value As String)
            _实体清单说明 = value
        End Set
    End Property
    Private _实体清单说明 As String = "Part attributes and component name overview"

    ''' <summary>
    ''' 记事本
    ''' </summary>
    Public Overrides Property 记事本 As String
        Get
            Return _记事本
        End Get
        Set(value As String)
            _记事本 = value
        End Set
    End Property
    Private _记事本 As String = "Notepad"

    ''' <summary>
    ''' 记事本说明
    ''' </summary>
    Public Overrides Property 记事本说明 As String
        Get
            Return _记事本说明
        End Get
        Set(value As String)
            _记事本说明 = value
        End Set
    End Property
    Private _记事本说明 As String = "User customized note functionality"

    ''' <summary>
    ''' SWTDO初始化
    ''' </summary>
    ''' <summary>
    ''' The SWTDO-prefixed texts are stored apart from 系统初始化 and 数据库网络. Replacing one does not
    ''' change its unprefixed counterpart.
    ''' </summary>
    Public Overrides Property SWTDO初始化 As String
        Get
            Return _SWTDO初始化
        End Get
        Set(value As String)
            _SWTDO初始化 = value
        End Set
    End Property
    Private _SWTDO初始化 As String = "SWTDO initialization"

    ''' <summary>
    ''' SWTDO企业版
    ''' </summary>
    Public Overrides Property SWTDO企业版 As String
        Get
            Return _SWTDO企业版
        End Get
        Set(value As String)
            _SWTDO企业版 = value
        End Set
    End Property
    Private _SWTDO企业版 As String = "SWTDO Enterprise Edition"

    ''' <summary>
    ''' SWTDO数据库网络
    ''' </summary>
    Public Overrides Property SWTDO数据库网络 As String
        Get
            Return _SWTDO数据库网络
        End Get
        Set(value As String)
            _SWTDO数据库网络 = value
        End Set
    End Property
    Private _SWTDO数据库网络 As String = "SWTDO Database Network"

    ''' <summary>
    ''' 数据库网络
    ''' </summary>
    ''' <summary>
    ''' 数据库网络 and SWTDO数据库网络 use different fields even though their names overlap, so each must be
    ''' set on its own.
    ''' </summary>
    Public Overrides Property 数据库网络 As String
        Get
            Return _数据库网络
        End Get
        Set(value As String)
            _数据库网络 = value
        End Set
    End Property
    Private _数据库网络 As String = "Database Network"

    ''' <summary>
    ''' 数据库网络说明
    ''' </summary>
    Public Overrides Property 数据库网络说明 As String
        Get
            Return _数据库网络说明
        End Get
        Set(value As String)
            _数据库网络说明 = value
        End Set
    End Property
    Private _数据库网络说明 As String = "Integrate TDO Database network connection configuration"

    ''' <summary>
    ''' 模块注册
    ''' </summary>
    Public Overrides Property 模块注册 As String
        Get
            Return _模块注册
        End Get
        Set(value As String)
            _模块注册 = value
        End Set
    End Property
    Private _模块注册 As String = "Module registration"

    ''' <summary>
    ''' 模块注册说明
    ''' </summary>
    Public Overrides Property 模块注册说明 As String
        Get
            Return _模块注册说明
        End Get
        Set(value As String)
            _模块注册说明 = value
        End Set
    End Property
    Private _模块注册说明 As String = "Details of module registration and deactivation and template files"

    ''' <summary>
    ''' 系统初始化
    ''' </summary>
    Public Overrides Property 系统初始化 As String
        Get
            Return _系统初始化
        End Get
        Set(value As String)
            _系统初始化 = value
        End Set
    End Property
    Private _系统初始化 As String = "System initialization"

    ''' <summary>
    ''' 系统初始化说明
    ''' </summary>
    Public Overrides Property 系统初始化说明 As String
        Get
            Return _系统初始化说明
        End Get
        Set(value As String)
            _系统初始化说明 = value
        End Set
    End Property
    Private _系统初始化说明 As String = "Deployment and initialization of single machine systems"

    ''' <summary>
    ''' 数据后台
    ''' </summary>
    Public Overrides Property 数据后台 As String
        Get
            Return _数据后台
        End Get
        Set(value As String)
            _数据后台 = value
        End Set
    End Property
    Private _数据后台 As String = "Data Backstage"

    ''' <summary>
    ''' 数据后台说明
    ''' </summary>
    Public Overrides Property 数据后台说明 As String
        Get
            Return _数据后台说明
        End Get
        Set(value As String)
            _数据后台说明 = value
        End Set
    End Property
    Private _数据后台说明 As String = "Statistics and summary of part files"

    ''' <summary>
    ''' 圆孔统计
    ''' </summary>
    Public Overrides Property 圆孔统计 As String
        Get
            Return _圆孔统计
        End Get
        Set(value As String)
            _圆孔统计 = value
        End Set
    End Property
    Private _圆孔统计 As String = "Circular hole statistics"

    ''' <summary>
    ''' 圆孔统计说明
    ''' </summary>
    Public Overrides Property 圆孔统计说明 As String
        Get
            Return _圆孔统计说明
        End Get
        Set(value As String)
            _圆孔统计说明 = value
        End Set
    End Property
    Private _圆孔统计说明 As String = "Model internal size statistics"

    ''' <summary>
    ''' 注册
    ''' </summary>
    Public Overrides Property 注册 As String
        Get
            Return _注册
        End Get
        Set(value As String)
            _注册 = value
        End Set
    End Property
    Private _注册 As String = "register"

    ''' <summary>
    ''' 提示
    ''' </summary>
    Public Overrides Property 提示 As String
        Get
            Return _提示
        End Get
        Set(value As String)
            _提示 = value
        End Set
    End Property
    Private _提示 As String = "hint"

    ''' <summary>
    ''' 本命令仅适用于装配和零件
    ''' </summary>
    ''' <summary>
    ''' Three "only applies to" messages exist, for assembly and part, assembly only, and drawing
    ''' environment. Each is stored separately, so the wording for one scope can change without
    ''' affecting the others.
    ''' </summary>
    Public Overrides Property 本命令仅适用于装配和零件 As String
        Get
            Return _本命令仅适用于装配和零件
        End Get
        Set(value As String)
            _本命令仅适用于装配和零件 = value
        End Set
    End Property
    Private _本命令仅适用于装配和零件 As String = "This command is only applicable to assembly and parts"

    ''' <summary>
    ''' 本命令仅适用于装配
    ''' </summary>
    Public Overrides Property 本命令仅适用于装配 As String
        Get
            Return _本命令仅适用于装配
        End Get
        Set(value As String)
            _本命令仅适用于装配 = value
        End Set
    End Property
    Private _本命令仅适用于装配 As String = "This command is only suitable for assembly"

    ''' <summary>
    ''' 完成
    ''' </summary>
    Public Overrides Property 完成 As String
        Get
            Return _完成
        End Get
        Set(value As String)
            _完成 = value
        End Set
    End Property
    Private _完成 As String = "Finish"

    ''' <summary>
    ''' 零件
    ''' </summary>
    Public Overrides Property 零件 As String
        Get
            Return _零件
        End Get
        Set(value As String)
            _零件 = value
        End Set
    End Property
    Private _零件 As String = "Part"

    ''' <summary>
    ''' 已写入剪贴板
    ''' </summary>
    ''' <summary>
    ''' 已写入剪贴板 only holds the message text. Setting it has no effect on clipboard contents.
    ''' </summary>
    Public Overrides Property 已写入剪贴板 As String
        Get
            Return _已写入剪贴板
        End Get
        Set(value As String)
            _已写入剪贴板 = value
        End Set
    End Property
    Private _已写入剪贴板 As String = "Written to clipboard"

    ''' <summary>
    ''' 属性格式化对工程图说明
    ''' </summary>
    Public Overrides Property 属性格式化对工程图说明 As String
        Get
            Return _属性格式化对工程图说明
        End Get
        Set(value As String)
            _属性格式化对工程图说明 = value
        End Set
    End Property
    Private _属性格式化对工程图说明 As String = "Initialization of Bom table, cutting list and attributes of part file"

    ''' <summary>
    ''' 如属性已存在值是否保留原值
    ''' </summary>
    Public Overrides Property 如属性已存在值是否保留原值 As String
        Get
            Return _如属性已存在值是否保留原值
        End Get
        Set(value As String)
            _如属性已存在值是否保留原值 = value
        End Set
    End Property
    Private _如属性已存在值是否保留原值 As String = "If the attributes already have values, should they be retained"

    ''' <summary>
    ''' 格式优先原则
    ''' </summary>
    Public Overrides Property 格式优先原则 As String
        Get
            Return _格式优先原则
        End Get
        Set(value As String)
            _格式优先原则 = value
        End Set
    End Property
    Private _格式优先原则 As String = "Format Priority Principle"

    ''' <summary>
    ''' 注意
    ''' </summary>
    Public Overrides Property 注意 As String
        Get
            Return _注意
        End Get
        Set(value As String)
            _注意 = value
        End Set
    End Property
    Private _注意 As String = "Attention"

    ''' <summary>
    ''' 文件占用提示行1
    ''' </summary>
    ''' <summary>
    ''' The file-in-use message is split across two properties that are replaced independently. A
    ''' translation that moves words from one line to the other must set both.
    ''' </summary>
    Public Overrides Property 文件占用提示行1 As String
        Get
            Return _文件占用提示行1
        End Get
        Set(value As String)
            _文件占用提示行1 = value
        End Set
    End Property
    Private _文件占用提示行1 As String = "The file cannot be read, but it cannot be modified, as it may be opened by another program."

    ''' <summary>
    ''' 文件占用提示行2
    ''' </summary>
    Public Overrides Property 文件占用提示行2 As String
        Get
            Return _文件占用提示行2
        End Get
        Set(value As String)
            _文件占用提示行2 = value
        End Set
    End Property
    Private _文件占用提示行2 As String = "Please try closing and renaming again."

    ''' <summary>
    ''' 更名失败提示行0
    ''' </summary>
    ''' <summary>
    ''' The rename-failure message spans seven properties numbered from 0, while the file-in-use
    ''' lines start at 1. Setting one line leaves the other six unchanged, so a full retranslation
    ''' must set all seven.
    ''' </summary>
    Public Overrides Property 更名失败提示行0 As String
        Get
            Return _更名失败提示行0
        End Get
        Set(value As String)
            _更名失败提示行0 = value
        End Set
    End Property
    Private _更名失败提示行0 As String = "Abnormal circumstances when renaming for a period of time"

    ''' <summary>
    ''' 更名失败提示行1
    ''' </summary>
    Public Overrides Property 更名失败提示行1 As String
        Get
            Return _更名失败提示行1
        End Get
        Set(value As String)
            _更名失败提示行1 = value
        End Set
    End Property
    Private _更名失败提示行1 As String = "Part failed, prohibited the program exception"

    ''' <summary>
    ''' 更名失败提示行2
    ''' </summary>
    Public Overrides Property 更名失败提示行2 As String
        Get
            Return _更名失败提示行2
        End Get
        Set(value As String)
            _更名失败提示行2 = value
        End Set
    End Property
    Private _更名失败提示行2 As String = "Disclaimer"

    ''' <summary>
    ''' 更名失败提示行3
    ''' </summary>
    Public Overrides Property 更名失败提示行3 As String
        Get
            Return _更名失败提示行3
        End Get
        Set(value As String)
            _更名失败提示行3 = value
        End Set
    End Property
    Private _更名失败提示行3 As String = "1. The documents are open"

    ''' <summary>
    ''' 更名失败提示行4
    ''' </summary>
    Public Overrides Property 更名失败提示行4 As String
        Get
            Return _更名失败提示行4
        End Get
        Set(value As String)
            _更名失败提示行4 = value
        End Set
    End Property
    Private _更名失败提示行4 As String = "2. Abnormal renaming occurs when the CPU is running at full capacity for an extended period of time"

    ''' <summary>
    ''' 更名失败提示行5
    ''' </summary>
    Public Overrides Property 更名失败提示行5 As String
        Get
            Return _更名失败提示行5
        End Get
        Set(value As String)
            _更名失败提示行5 = value
        End Set
    End Property
    Private _更名失败提示行5 As String = "3. The document lacks its original name"

    ''' <summary>
    ''' 更名失败提示行6
    ''' </summary>
    Public Overrides Property 更名失败提示行6 As String
        Get
            Return _更名失败提示行6
        End Get
        Set(value As String)
            _更名失败提示行6 = value
        End Set
    End Property
    Private _更名失败提示行6 As String = "4. Operating between different computers"

    ''' <summary>
    ''' 属性修改失败提示行0
    ''' </summary>
    ''' <summary>
    ''' Numbered from 0 like the rename-failure lines. The two parts are stored in separate fields
    ''' and replaced independently.
    ''' </summary>
    Public Overrides Property 属性修改失败提示行0 As String
        Get
            Return _属性修改失败提示行0
        End Get
        Set(value As String)
            _属性修改失败提示行0 = value
        End Set
    End Property
    Private _属性修改失败提示行0 As String = "Attribute modification failed. Possible reasons include:"

    ''' <summary>
    ''' 属性修改失败提示行1
    ''' </summary>
    Public Overrides Property 属性修改失败提示行1 As String
        Get
            Return _属性修改失败提示行1
        End Get
        Set(value As String)
            _属性修改失败提示行1 = value
        End Set
    End Property
    Private _属性修改失败提示行1 As String = "1. The value of the property in the model cannot override input (such as the name of the circular hole)."

    ''' <summary>
    ''' 本命令仅适用于工程图环境
    ''' </summary>
    Public Overrides Property 本命令仅适用于工程图环境 As String
        Get
            Return _本命令仅适用于工程图环境
        End Get
        Set(value As String)
            _本命令仅适用于工程图环境 = value
        End Set
    End Property
    Private _本命令仅适用于工程图环境 As String = "This command is only applicable to engineering graphics environments"

    ''' <summary>
    ''' 无工程图
    ''' </summary>
    ''' <summary>
    ''' 无工程图 is kept apart from 本命令仅适用于工程图环境. A missing drawing and the wrong environment each get
    ''' their own wording.
    ''' </summary>
    Public Overrides Property 无工程图 As String
        Get
            Return _无工程图
        End Get
        Set(value As String)
            _无工程图 = value
        End Set
    End Property
    Private _无工程图 As String = "No engineering drawings"

    ''' <summary>
    ''' 请校验模板完整性
    ''' </summary>
    Public Overrides Property 请校验模板完整性 As String
        Get
            Return _请校验模板完整性
        End Get
        Set(value As String)
            _请校验模板完整性 = value
        End Set
    End Property
    Private _请校验模板完整性 As String = "Please verify template integrity"

    ''' <summary>
    ''' 当前项目的SW文件夹路径不存在
    ''' </summary>
    Public Overrides Property 当前项目的SW文件夹路径不存在 As String
        Get
            Return _当前项目的SW文件夹路径不存在
        End Get
        Set(value As String)
            _当前项目的SW文件夹路径不存在 = value
        End Set
    End Property
    Private _当前项目的SW文件夹路径不存在 As String = "The SW folder path for the current project does not exist"

    ''' <summary>
    ''' 要关闭其他文档吗
    ''' </summary>
    ''' <summary>
    ''' The question asking whether to close other documents and the rule that all documents must be
    ''' closed are separate texts. Editing one does not change the other.
    ''' </summary>
    Public Overrides Property 要关闭其他文档吗 As String
        Get
            Return _要关闭其他文档吗
        End Get
        Set(value As String)
            _要关闭其他文档吗 = value
        End Set
    End Property
    Private _要关闭其他文档吗 As String = "Should the other documents be closed"

    ''' <summary>
    ''' 必须关闭所有文档才可执行
    ''' </summary>
    Public Overrides Property 必须关闭所有文档才可执行 As String
        Get
            Return _必须关闭所有文档才可执行
        End Get
        Set(value As String)
            _必须关闭所有文档才可执行 = value
        End Set
    End Property
    Private _必须关闭所有文档才可执行 As String = "All documents must be closed before execution is possible"

    ''' <summary>
    ''' ISsheet判断
    ''' </summary>
    ''' <summary>
    ''' ISsheet判断 follows the same get/set pattern as every other property. The stored string is
    ''' returned without modification.
    ''' </summary>
    Public Overrides Property ISsheet判断 As String
        Get
            Return _ISsheet判断
        End Get
        Set(value As String)
            _ISsheet判断 = value
        End Set
    End Property
    Private _ISsheet判断 As String = "ISsheet judgment"

    ''' <summary>
    ''' 用钣金厚度属性判断是否钣金的判断词
    ''' </summary>
    ''' <summary>
    ''' Stored and returned unchanged like the other texts. Whatever a caller does with it depends
    ''' on the exact characters set here, including case and spacing.
    ''' </summary>
    Public Overrides Property 用钣金厚度属性判断是否钣金的判断词 As String
        Get
            Return _用钣金厚度属性判断是否钣金的判断词
        End Get
        Set(value As String)
            _用钣金厚度属性判断是否钣金的判断词 = value
        End Set
    End Property
    Private _用钣金厚度属性判断是否钣金的判断词 As String = "Judgment words for determining whether a sheet is made of sheet thickness attributes"

    ''' <summary>
    ''' 网络连接性DNS失败服务器证书验证或超时等问题造成的网络认证失败
    ''' </summary>
    ''' <summary>
    ''' This long-named property is still a single string. Its length of name implies nothing about
    ''' how the text is split or shown.
    ''' </summary>
    Public Overrides Property 网络连接性DNS失败服务器证书验证或超时等问题造成的网络认证失败 As String
        Get
            Return _网络连接性DNS失败服务器证书验证或超时等问题造成的网络认证失败
        End Get
        Set(value As String)
            _网络连接性DNS失败服务器证书验证或超时等问题造成的网络认证失败 = value
        End Set
    End Property
    Private _网络连接性DNS失败服务器证书验证或超时等问题造成的网络认证失败 As String = "Network connectivity, DNS failure, server certificate verification, or timeout issues cause network authentication failures"

    ''' <summary>
    ''' 当前项目文件夹内存在只读文件
    ''' </summary>
    ''' <summary>
    ''' The read-only-file message is stored like any other text. Nothing here checks the project
    ''' folder, so the wording alone is all that changes when it is set.
    ''' </summary>
    Public Overrides Property 当前项目文件夹内存在只读文件 As String
        Get
            Return _当前项目文件夹内存在只读文件
        End Get
        Set(value As String)
            _当前项目文件夹内存在只读文件 = value
        End Set
    End Property
    Private _当前项目文件夹内存在只读文件 As String = "There are read-only files in the current project folder"

    ''' <summary>
    ''' 服务器接口无效
    ''' </summary>
    Public Overrides Property 服务器接口无效 As String
        Get
            Return _服务器接口无效
        End Get
        Set(value As String)
            _服务器接口无效 = value
        End Set
    End Property
    Private _服务器接口无效 As String = "Server interface is invalid."

    ''' <summary>
    ''' 零件多实体着色提示
    ''' </summary>
    Public Overrides Property 零件多实体着色提示 As String
        Get
            Return _零件多实体着色提示
        End Get
        Set(value As String)
            _零件多实体着色提示 = value
        End Set
    End Property
    Private _零件多实体着色提示 As String = "Part multi entity coloring prompt"

    ''' <summary>
    ''' SW设计库路径
    ''' </summary>
    ''' <summary>
    ''' Path values are stored verbatim: no separator is added, no variable is expanded and no
    ''' existence check is made. The exact string that is set is the one later read.
    ''' </summary>
    Public Overrides Property SW设计库路径 As String
        Get
            Return _SW设计库路径
        End Get
        Set(value As String)
            _SW设计库路径 = value
        End Set
    End Property
    Private _SW设计库路径 As String = "Solidworks design library path"

    ''' <summary>
    ''' OneFile路径
    ''' </summary>
    ''' <summary>
    ''' OneFile路径 is held apart from the design-library paths. Setting it affects no other path
    ''' property.
    ''' </summary>
    Public Overrides Property OneFile路径 As String
        Get
            Return _OneFile路径
        End Get
        Set(value As String)
            _OneFile路径 = value
        End Set
    End Property
    Private _OneFile路径 As String = "OneFile path"

    ''' <summary>
    ''' 设计库零件路径
    ''' </summary>
    ''' <summary>
    ''' The four design-library paths each return only their own field. Changing SW设计库路径 does not
    ''' update any of them, and none is derived from another.
    ''' </summary>
    Public Overrides Property 设计库零件路径 As String
        Get
            Return _设计库零件路径
        End Get
        Set(value As String)
            _设计库零件路径 = value
        End Set
    End Property
    Private _设计库零件路径 As String = "Design Library Part Path"

    ''' <summary>
    ''' 设计库装配路径
    ''' </summary>
    Public Overrides Property 设计库装配路径 As String
        Get
            Return _设计库装配路径
        End Get
        Set(value As String)
            _设计库装配路径 = value
        End Set
    End Property
    Private _设计库装配路径 As String = "Design Library Assembly Path"

    ''' <summary>
    ''' 设计库A4P路径
    ''' </summary>
    Public Overrides Property 设计库A4P路径 As String
        Get
            Return _设计库A4P路径
        End Get
        Set(value As String)
            _设计库A4P路径 = value
        End Set
    End Property
    Private _设计库A4P路径 As String = "Design Library A4P Path"

    ''' <summary>
    ''' 设计库w文件模板路径
    ''' </summary>
    Public Overrides Property 设计库w文件模板路径 As String
        Get
            Return _设计库w文件模板路径
        End Get
        Set(value As String)
            _设计库w文件模板路径 = value
        End Set
    End Property
    Private _设计库w文件模板路径 As String = "Design Library File Template Path"

    ''' <summary>
    ''' 设计库BOM路径
    ''' </summary>
    ''' <summary>
    ''' Every override in this class is a plain pass-through to its backing field. There is no
    ''' trimming, null check, validation or change notification, so Nothing or "" comes back exactly
    ''' as it was set. None of them calls MyBase, so Language_zh's own implementation is bypassed
    ''' for this type, even when the caller holds a Language_zh reference. Each name must match the
    ''' base member exactly, or the Overrides link breaks. Dropping an override falls back to the
    ''' base member, or fails to compile if that member is MustOverride.
    ''' </summary>
    Public Overrides Property 设计库BOM路径 As String
        Get
            Return _设计库BOM路径
        End Get
        Set(value As String)
            _设计库BOM路径 = value
        End Set
    End Property
    Private _设计库BOM路径 As String = "Design Library BOM Path"

    ''' <summary>
    ''' 设计库自定义属性文件路径
    ''' </summary>
    ''' <summary>
    ''' This field is separate from the one behind 设计库z自定义属性文件路径. Setting either property leaves the
    ''' other unchanged.
    ''' </summary>
    Public Overrides Property 设计库自定义属性文件路径 As String
        Get
            Return _设计库自定义属性文件路径
        End Get
        Set(value As String)
            _设计库自定义属性文件路径 = value
        End Set
    End Property
    Private _设计库自定义属性文件路径 As String = "Design library custom attribute file path"

    ''' <summary>
    ''' 设计库h绘图标准路径
    ''' </summary>
    Public Overrides Property 设计库h绘图标准路径 As String
        Get
            Return _设计库h绘图标准路径
        End Get
        Set(value As String)
            _设计库h绘图标准路径 = value
        End Set
    End Property
    Private _设计库h绘图标准路径 As String = "Design Library Drawing Standard Path"

    ''' <summary>
    ''' 设计库h宏路径
    ''' </summary>
    Public Overrides Property 设计库h宏路径 As String
        Get
            Return _设计库h宏路径
        End Get
        Set(value As String)
            _设计库h宏路径 = value
        End Set
    End Property
    Private _设计库h宏路径 As String = "Design Library Macro Path"

    ''' <summary>
    ''' 设计库c材质库路径
    ''' </summary>
    Public Overrides Property 设计库c材质库路径 As String
        Get
            Return _设计库c材质库路径
        End Get
        Set(value As String)
            _设计库c材质库路径 = value
        End Set
    End Property
    Private _设计库c材质库路径 As String = "Design Library Material Library Path"

    ''' <summary>
    ''' 设计库t图纸格式路径
    ''' </summary>
    Public Overrides Property 设计库t图纸格式路径 As String
        Get
            Return _设计库t图纸格式路径
        End Get
        Set(value As String)
            _设计库t图纸格式路径 = value
        End Set
    End Property
    Private _设计库t图纸格式路径 As String = "Design Library Drawing Format Path"

    ''' <summary>
    ''' 设计库h焊件切割清单路径
    ''' </summary>
    Public Overrides Property 设计库h焊件切割清单路径 As String
        Get
            Return _设计库h焊件切割清单路径
        End Get
        Set(value As String)
            _设计库h焊件切割清单路径 = value
        End Set
    End Property
    Private _设计库h焊件切割清单路径 As String = "Design Library Welded Cutting List Path"

    ''' <summary>
    ''' 设计库x修订表路径
    ''' </summary>
    Public Overrides Property 设计库x修订表路径 As String
        Get
            Return _设计库x修订表路径
        End Get
        Set(value As String)
            _设计库x修订表路径 = value
        End Set
    End Property
    Private _设计库x修订表路径 As String = "Design Library Revision Table Path"

    ''' <summary>
    ''' 设计库k草图块路径
    ''' </summary>
    Public Overrides Property 设计库k草图块路径 As String
        Get
            Return _设计库k草图块路径
        End Get
        Set(value As String)
            _设计库k草图块路径 = value
        End Set
    End Property
    Private _设计库k草图块路径 As String = "Design Library Sketch Block Path"

    ''' <summary>
    ''' 设计库y颜色样块路径
    ''' </summary>
    Public Overrides Property 设计库y颜色样块路径 As String
        Get
            Return _设计库y颜色样块路径
        End Get
        Set(value As String)
            _设计库y颜色样块路径 = value
        End Set
    End Property
    Private _设计库y颜色样块路径 As String = "Design Library Color Sample Block Path"

    ''' <summary>
    ''' 设计库w自定义外观路径
    ''' </summary>
    Public Overrides Property 设计库w自定义外观路径 As String
        Get
            Return _设计库w自定义外观路径
        End Get
        Set(value As String)
            _设计库w自定义外观路径 = value
        End Set
    End Property
    Private _设计库w自定义外观路径 As String = "Design Library Custom Appearance Path"

    ''' <summary>
    ''' 设计库r设计日志路径
    ''' </summary>
    Public Overrides Property 设计库r设计日志路径 As String
        Get
            Return _设计库r设计日志路径
        End Get
        Set(value As String)
            _设计库r设计日志路径 = value
        End Set
    End Property
    Private _设计库r设计日志路径 As String = "Design Library Design Log Path"

    ''' <summary>
    ''' 设计库s设计库路径
    ''' </summary>
    Public Overrides Property 设计库s设计库路径 As String
        Get
            Return _设计库s设计库路径
        End Get
        Set(value As String)
            _设计库s设计库路径 = value
        End Set
    End Property
    Private _设计库s设计库路径 As String = "Design Library Design Library Path"

    ''' <summary>
    ''' 设计库c常用尺寸路径
    ''' </summary>
    Public Overrides Property 设计库c常用尺寸路径 As String
        Get
            Return _设计库c常用尺寸路径
        End Get
        Set(value As String)
            _设计库c常用尺寸路径 = value
        End Set
    End Property
    Private _设计库c常用尺寸路径 As String = "Design Library Common Dimension Path"

    ''' <summary>
    ''' 设计库h焊件轮廓路径
    ''' </summary>
    Public Overrides Property 设计库h焊件轮廓路径 As String
        Get
            Return _设计库h焊件轮廓路径
        End Get
        Set(value As String)
            _设计库h焊件轮廓路径 = value
        End Set
    End Property
    Private _设计库h焊件轮廓路径 As String = "Design Library Welding Profile Path"

    ''' <summary>
    ''' 设计库z自定义属性文件路径
    ''' </summary>
    ''' <summary>
    ''' This is stored separately from 设计库自定义属性文件路径, so both must be set if they are meant to agree.
    ''' </summary>
    Public Overrides Property 设计库z自定义属性文件路径 As String
        Get
            Return _设计库z自定义属性文件路径
        End Get
        Set(value As String)
            _设计库z自定义属性文件路径 = value
        End Set
    End Property
    Private _设计库z自定义属性文件路径 As String = "Design Library Custom Attribute File Path"

    ''' <summary>
    ''' 设计库c冲孔表路径
    ''' </summary>
    ''' <summary>
    ''' Separate from 冲孔表模板文件路径.
    ''' </summary>
    Public Overrides Property 设计库c冲孔表路径 As String
        Get
            Return _设计库c冲孔表路径
        End Get
        Set(value As String)
            _设计库c冲孔表路径 = value
        End Set
    End Property
    Private _设计库c冲孔表路径 As String = "Design Library Punching Table Path"

    ''' <summary>
    ''' 设计库DWG映射路径
    ''' </summary>
    ''' <summary>
    ''' Separate from DWG映射模板文件路径. Setting one does not update the other.
    ''' </summary>
    Public Overrides Property 设计库DWG映射路径 As String
        Get
            Return _设计库DWG映射路径
        End Get
        Set(value As String)
            _设计库DWG映射路径 = value
        End Set
    End Property
    Private _设计库DWG映射路径 As String = "Design Library DWG Mapping Path"

    ''' <summary>
    ''' 设计库DWG库路径
    ''' </summary>
    Public Overrides Property 设计库DWG库路径 As String
        Get
            Return _设计库DWG库路径
        End Get
        Set(value As String)
            _设计库DWG库路径 = value
        End Set
    End Property
    Private _设计库DWG库路径 As String = "Design Library DWG Library Path"

    ''' <summary>
    ''' 设计库S设置复制路径
    ''' </summary>
    Public Overrides Property 设计库S设置复制路径 As String
        Get
            Return _设计库S设置复制路径
        End Get
        Set(value As String)
            _设计库S设置复制路径 = value
        End Set
    End Property
    Private _设计库S设置复制路径 As String = "Design Library Setting Copy Path"

    ''' <summary>
    ''' 设计库w外挂路径
    ''' </summary>
    Public Overrides Property 设计库w外挂路径 As String
        Get
            Return _设计库w外挂路径
        End Get
        Set(value As String)
            _设计库w外挂路径 = value
        End Set
    End Property
    Private _设计库w外挂路径 As String = "Design Library External Attachment Path"

    ''' <summary>
    ''' 设计库b钣金折弯系数表路径
    ''' </summary>
    ''' <summary>
    ''' Separate from 折弯系数表模板文件路径. Setting one does not change the other.
    ''' </summary>
    Public Overrides Property 设计库b钣金折弯系数表路径 As String
        Get
            Return _设计库b钣金折弯系数表路径
        End Get
        Set(value As String)
            _设计库b钣金折弯系数表路径 = value
        End Set
    End Property
    Private _设计库b钣金折弯系数表路径 As String = "Design Library Sheet Metal Bending Coefficient Table Path"

    ''' <summary>
    ''' Resources路径
    ''' </summary>
    ''' <summary>
    ''' The path is returned as assigned. Whether it exists or ends with a separator is left to the
    ''' caller.
    ''' </summary>
    Public Overrides Property Resources路径 As String
        Get
            Return _Resources路径
        End Get
        Set(value As String)
            _Resources路径 = value
        End Set
    End Property
    Private _Resources路径 As String = "Resources path"

    ''' <summary>
    ''' Resources自定义属性文件夹路径
    ''' </summary>
    ''' <summary>
    ''' Separate from Resources路径. Nothing here derives this folder from that one, so changing
    ''' Resources路径 does not move it.
    ''' </summary>
    Public Overrides Property Resources自定义属性文件夹路径 As String
        Get
            Return _Resources自定义属性文件夹路径
        End Get
        Set(value As String)
            _Resources自定义属性文件夹路径 = value
        End Set
    End Property
    Private _Resources自定义属性文件夹路径 As String = "Resources Custom Property Folder Path Label"

    ''' <summary>
    ''' 项目路径报价单
    ''' </summary>
    Public Overrides Property 项目路径报价单 As String
        Get
            Return _项目路径报价单
        End Get
        Set(value As String)
            _项目路径报价单 = value
        End Set
    End Property
    Private _项目路径报价单 As String = "Project Path Quotation"

    ''' <summary>
    ''' 项目路径开发资料
    ''' </summary>
    Public Overrides Property 项目路径开发资料 As String
        Get
            Return _项目路径开发资料
        End Get
        Set(value As String)
            _项目路径开发资料 = value
        End Set
    End Property
    Private _项目路径开发资料 As String = "Project Path Development Data"

    ''' <summary>
    ''' 项目路径照片
    ''' </summary>
    Public Overrides Property 项目路径照片 As String
        Get
            Return _项目路径照片
        End Get
        Set(value As String)
            _项目路径照片 = value
        End Set
    End Property
    Private _项目路径照片 As String = "Project Path Photography"

    ''' <summary>
    ''' 项目路径设计参考
    ''' </summary>
    Public Overrides Property 项目路径设计参考 As String
        Get
            Return _项目路径设计参考
        End Get
        Set(value As String)
            _项目路径设计参考 = value
        End Set
    End Property
    Private _项目路径设计参考 As String = "Project path design reference"

    ''' <summary>
    ''' 项目路径其他文件
    ''' </summary>
    Public Overrides Property 项目路径其他文件 As String
        Get
            Return _项目路径其他文件
        End Get
        Set(value As String)
            _项目路径其他文件 = value
        End Set
    End Property
    Private _项目路径其他文件 As String = "Project Path Other Files"

    ''' <summary>
    ''' 项目路径报告
    ''' </summary>
    Public Overrides Property 项目路径报告 As String
        Get
            Return _项目路径报告
        End Get
        Set(value As String)
            _项目路径报告 = value
        End Set
    End Property
    Private _项目路径报告 As String = "Project Path Report"

    ''' <summary>
    ''' 项目路径专利
    ''' </summary>
    Public Overrides Property 项目路径专利 As String
        Get
            Return _项目路径专利
        End Get
        Set(value As String)
            _项目路径专利 = value
        End Set
    End Property
    Private _项目路径专利 As String = "Project Path Patent"

    ''' <summary>
    ''' DWG映射模板文件路径
    ''' </summary>
    ''' <summary>
    ''' Separate from 设计库DWG映射路径. Neither value is built from the other.
    ''' </summary>
    Public Overrides Property DWG映射模板文件路径 As String
        Get
            Return _DWG映射模板文件路径
        End Get
        Set(value As String)
            _DWG映射模板文件路径 = value
        End Set
    End Property
    Private _DWG映射模板文件路径 As String = "DWG mapping template file path"

    ''' <summary>
    ''' 零件DOT模板文件路径
    ''' </summary>
    Public Overrides Property 零件DOT模板文件路径 As String
        Get
            Return _零件DOT模板文件路径
        End Get
        Set(value As String)
            _零件DOT模板文件路径 = value
        End Set
    End Property
    Private _零件DOT模板文件路径 As String = "零件DOT模板文件路径"

    ''' <summary>
    ''' 装配体DOT模板文件路径
    ''' </summary>
    Public Overrides Property 装配体DOT模板文件路径 As String
        Get
            Return _装配体DOT模板文件路径
        End Get
        Set(value As String)
            _装配体DOT模板文件路径 = value
        End Set
    End Property
    Private _装配体DOT模板文件路径 As String = "装配体DOT模板文件路径"

    ''' <summary>
    ''' 修订表模板文件路径
    ''' </summary>
    Public Overrides Property 修订表模板文件路径 As String
        Get
            Return _修订表模板文件路径
        End Get
        Set(value As String)
            _修订表模板文件路径 = value
        End Set
    End Property
    Private _修订表模板文件路径 As String = "修订表模板文件路径"

    ''' <summary>
    ''' MEzbw_工程图属性模板模板文件路径
    ''' </summary>
    ''' <summary>
    ''' The four MEzbw_ template paths each have their own field. Changing one leaves the other
    ''' three as they were.
    ''' </summary>
    Public Overrides Property MEzbw_工程图属性模板模板文件路径 As String
        Get
            Return _MEzbw_工程图属性模板模板文件路径
        End Get
        Set(value As String)
            _MEzbw_工程图属性模板模板文件路径 = value
        End Set
    End Property
    Private _MEzbw_工程图属性模板模板文件路径 As String = "MEzbw_工程图属性模板模板文件路径"

    ''' <summary>
    ''' MEzbw_焊件属性模板模板文件路径
    ''' </summary>
    Public Overrides Property MEzbw_焊件属性模板模板文件路径 As String
        Get
            Return _MEzbw_焊件属性模板模板文件路径
        End Get
        Set(value As String)
            _MEzbw_焊件属性模板模板文件路径 = value
        End Set
    End Property
    Private _MEzbw_焊件属性模板模板文件路径 As String = "MEzbw_焊件属性模板模板文件路径"

    ''' <summary>
    ''' MEzbw_零件属性模板模板文件路径
    ''' </summary>
    Public Overrides Property MEzbw_零件属性模板模板文件路径 As String
        Get
            Return _MEzbw_零件属性模板模板文件路径
        End Get
        Set(value As String)
            _MEzbw_零件属性模板模板文件路径 = value
        End Set
    End Property
    Private _MEzbw_零件属性模板模板文件路径 As String = "MEzbw_零件属性模板模板文件路径"

    ''' <summary>
    ''' MEzbw_装配体属性模板模板文件路径
    ''' </summary>
    Public Overrides Property MEzbw_装配体属性模板模板文件路径 As String
        Get
            Return _MEzbw_装配体属性模板模板文件路径
        End Get
        Set(value As String)
            _MEzbw_装配体属性模板模板文件路径 = value
        End Set
    End Property
    Private _MEzbw_装配体属性模板模板文件路径 As String = "MEzbw_装配体属性模板模板文件路径"

    ''' <summary>
    ''' 绘图标准模板文件路径
    ''' </summary>
    Public Overrides Property 绘图标准模板文件路径 As String
        Get
            Return _绘图标准模板文件路径
        End Get
        Set(value As String)
            _绘图标准模板文件路径 = value
        End Set
    End Property
    Private _绘图标准模板文件路径 As String = "绘图标准模板文件路径"

    ''' <summary>
    ''' Part标准模板文件路径
    ''' </summary>
    Public Overrides Property Part标准模板文件路径 As String
        Get
            Return _Part标准模板文件路径
        End Get
        Set(value As String)
            _Part标准模板文件路径 = value
        End Set
    End Property
    Private _Part标准模板文件路径 As String = "Part标准模板文件路径"

    ''' <summary>
    ''' 全方程BOM表模板文件路径
    ''' </summary>
    ''' <summary>
    ''' Separate from 去质量参数全方程BOM表模板文件路径. Each template path must be set on its own.
    ''' </summary>
    Public Overrides Property 全方程BOM表模板文件路径 As String
        Get
            Return _全方程BOM表模板文件路径
        End Get
        Set(value As String)
            _全方程BOM表模板文件路径 = value
        End Set
    End Property
    Private _全方程BOM表模板文件路径 As String = "全方程BOM表模板文件路径"

    ''' <summary>
    ''' 去质量参数全方程BOM表模板文件路径
    ''' </summary>
    ''' <summary>
    ''' Independent of 全方程BOM表模板文件路径. Nothing here copies or derives one from the other.
    ''' </summary>
    Public Overrides Property 去质量参数全方程BOM表模板文件路径 As String
        Get
            Return _去质量参数全方程BOM表模板文件路径
        End Get
        Set(value As String)
            _去质量参数全方程BOM表模板文件路径 = value
        End Set
    End Property
    Private _去质量参数全方程BOM表模板文件路径 As String = "去质量参数全方程BOM表模板文件路径"

    ''' <summary>
    ''' 折弯系数BOM表模板文件路径
    ''' </summary>
    ''' <summary>
    ''' Independent of 设计库b钣金折弯系数表路径.
    ''' </summary>
    Public Overrides Property 折弯系数表模板文件路径 As String
        Get
            Return _折弯系数表模板文件路径
        End Get
        Set(value As String)
            _折弯系数表模板文件路径 = value
        End Set
    End Property
    Private _折弯系数表模板文件路径 As String = "折弯系数BOM表模板文件路径"

    ''' <summary>
    ''' 冲孔表模板文件路径
    ''' </summary>
    Public Overrides Property 冲孔表模板文件路径 As String
        Get
            Return _冲孔表模板文件路径
        End Get
        Set(value As String)
            _冲孔表模板文件路径 = value
        End Set
    End Property
    Private _冲孔表模板文件路径 As String = "冲孔表模板文件路径"

    ''' <summary>
    ''' 混合实体全参数切割清单模板文件路径
    ''' </summary>
    Public Overrides Property 混合实体全参数切割清单模板文件路径 As String
        Get
            Return _混合实体全参数切割清单模板文件路径
        End Get
        Set(value As String)
            _混合实体全参数切割清单模板文件路径 = value
        End Set
    End Property
    Private _混合实体全参数切割清单模板文件路径 As String = "混合实体全参数切割清单模板文件路径"

    ''' <summary>
    ''' 打包提示行1
    ''' </summary>
    ''' <summary>
    ''' 打包提示行1 and 打包提示行2 are two independent strings. Nothing here joins them, so the order and
    ''' separator between them are up to the caller.
    ''' </summary>
    Public Overrides Property 打包提示行1 As String
        Get
            Return _打包提示行1
        End Get
        Set(value As String)
            _打包提示行1 = value
        End Set
    End Property
    Private _打包提示行1 As String = "Help-Packing line 1"

    ''' <summary>
    ''' 打包提示行2
    ''' </summary>
    Public Overrides Property 打包提示行2 As String
        Get
            Return _打包提示行2
        End Get
        Set(value As String)
            _打包提示行2 = value
        End Set
    End Property
    Private _打包提示行2 As String = "Help-Packing line 2"

    ''' <summary>
    ''' 没有活动文档
    ''' </summary>
    Public Overrides Property 没有活动文档 As String
        Get
            Return _没有活动文档
        End Get
        Set(value As String)
            _没有活动文档 = value
        End Set
    End Property
    Private _没有活动文档 As String = "No active documents"

    ''' <summary>
    ''' 提示保存
    ''' </summary>
    ''' <summary>
    ''' Reads and writes the field directly without any locking. Concurrent assignment from several
    ''' threads is not coordinated here.
    ''' </summary>
    Public Overrides Property 提示保存 As String
        Get
            Return _提示保存
        End Get
        Set(value As String)
            _提示保存 = value
        End Set
    End Property
    Private _提示保存 As String = "Give a hint to save."

    ''' <summary>
    ''' 已打包到
    ''' </summary>
    Public Overrides Property 已打包到 As String
        Get
            Return _已打包到
        End Get
        Set(value As String)
            _已打包到 = value
        End Set
    End Property
    Private _已打包到 As String = "Packed to"

    ''' <summary>
    ''' SW系统设置完成
    ''' </summary>
    Public Overrides Property SW系统设置完成 As String
        Get
            Return _SW系统设置完成
        End Get
        Set(value As String)
            _SW系统设置完成 = value
        End Set
    End Property
    Private _SW系统设置完成 As String = "SW system settings completed"

    ''' <summary>
    ''' 的配置
    ''' </summary>
    ''' <summary>
    ''' The text is returned without any surrounding spaces added. Any spacing needed when it is
    ''' joined with other text must be in the stored value or added by the caller.
    ''' </summary>
    Public Overrides Property 的配置 As String
        Get
            Return _的配置
        End Get
        Set(value As String)
            _的配置 = value
        End Set
    End Property
    Private _的配置 As String = "Configuration of"

    ''' <summary>
    ''' 缺失代号无法入库
    ''' </summary>
    Public Overrides Property 缺失代号无法入库 As String
        Get
            Return _缺失代号无法入库
        End Get
        Set(value As String)
            _缺失代号无法入库 = value
        End Set
    End Property
    Private _缺失代号无法入库 As String = "Missing code cannot be stored in the warehouse"

    ''' <summary>
    ''' 文件名yyyyMMddHHmmss
    ''' </summary>
    ''' <summary>
    ''' The pattern is returned as stored. Nothing here checks that it is a valid date format
    ''' string, so an invalid value only shows up where it is used.
    ''' </summary>
    Public Overrides Property 文件名yyyyMMddHHmmss As String
        Get
            Return _文件名yyyyMMddHHmmss
        End Get
        Set(value As String)
            _文件名yyyyMMddHHmmss = value
        End Set
    End Property
    Private _文件名yyyyMMddHHmmss As String = "Filename, yyyyMMddHHmmss"

    ''' <summary>
    ''' 数据库yyyyMMddHHmmss
    ''' </summary>
    ''' <summary>
    ''' Kept apart from 文件名yyyyMMddHHmmss. The two can differ, and setting one does not change the
    ''' other.
    ''' </summary>
    Public Overrides Property 数据库yyyyMMddHHmmss As String
        Get
            Return _数据库yyyyMMddHHmmss
        End Get
        Set(value As String)
            _数据库yyyyMMddHHmmss = value
        End Set
    End Property
    Private _数据库yyyyMMddHHmmss As String = "Database, yyyyMMddHHmmss"

    ''' <summary>
    ''' 短日期yyyyMMdd
    ''' </summary>
    ''' <summary>
    ''' Same as the two properties above: stored and returned as is, with no format check.
    ''' </summary>
    Public Overrides Property 短日期yyyyMMdd As String
        Get
            Return _短日期yyyyMMdd
        End Get
        Set(value As String)
            _短日期yyyyMMdd = value
        End Set
    End Property
    Private _短日期yyyyMMdd As String = "Short Date (yyyy-MM-Dd)"

    ''' <summary>
    ''' 邮件地址填写错误将无法接收登录密码
    ''' </summary>
    Public Overrides Property 邮件地址填写错误将无法接收登录密码 As String
        Get
            Return _邮件地址填写错误将无法接收登录密码
        End Get
        Set(value As String)
            _邮件地址填写错误将无法接收登录密码 = value
        End Set
    End Property
    Private _邮件地址填写错误将无法接收登录密码 As String = "The email address is incorrect and will not be able to receive the login password"

    ''' <summary>
    ''' 如无误请确定
    ''' </summary>
    Public Overrides Property 如无误请确定 As String
        Get
            Return _如无误请确定
        End Get
        Set(value As String)
            _如无误请确定 = value
        End Set
    End Property
    Private _如无误请确定 As String = "If correct, please confirm"

    ''' <summary>
    ''' 邮件单号下单途径出错将造机器码错误应细致检查
    ''' </summary>
    Public Overrides Property 邮件单号下单途径出错将造机器码错误应细致检查 As String
        Get
            Return _邮件单号下单途径出错将造机器码错误应细致检查
        End Get
        Set(value As String)
            _邮件单号下单途径出错将造机器码错误应细致检查 = value
        End Set
    End Property
    Private _邮件单号下单途径出错将造机器码错误应细致检查 As String = "If the email order number and order source are incorrect, the machine code will be incorrect, so it should be carefully checked."

    ''' <summary>
    ''' 如新增模块注册
    ''' </summary>
    Public Overrides Property 如新增模块注册 As String
        Get
            Return _如新增模块注册
        End Get
        Set(value As String)
            _如新增模块注册 = value
        End Set
    End Property
    Private _如新增模块注册 As String = "If adding module registration"

    ''' <summary>
    ''' 提示激活
    ''' </summary>
    Public Overrides Property 提示激活 As String
        Get
            Return _提示激活
        End Get
        Set(value As String)
            _提示激活 = value
        End Set
    End Property
    Private _提示激活 As String = "Prompt Activation"

    ''' <summary>
    ''' 提示使用Datacontrol激活
    ''' </summary>
    Public Overrides Property 提示使用Datacontrol激活 As String
        Get
            Return _提示使用Datacontrol激活
        End Get
        Set(value As String)
            _提示使用Datacontrol激活 = value
        End Set
    End Property
    Private _提示使用Datacontrol激活 As String = "prompt to activation with DataControl's machine code"

    ''' <summary>
    ''' 当前版本
    ''' </summary>
    ''' <summary>
    ''' A plain settable string, not computed here. It only changes when something assigns it.
    ''' </summary>
    Public Overrides Property 当前版本 As String
        Get
            Return _当前版本
        End Get
        Set(value As String)
            _当前版本 = value
        End Set
    End Property
    Private _当前版本 As String = "current version"

    ''' <summary>
    ''' 断网提示
    ''' </summary>
    Public Overrides Property 断网提示 As String
        Get
            Return _断网提示
        End Get
        Set(value As String)
            _断网提示 = value
        End Set
    End Property
    Private _断网提示 As String = "Network disconnection alert"

    ''' <summary>
    ''' 全新安装准备
    ''' </summary>
    Public Overrides Property 全新安装准备 As String
        Get
            Return _全新安装准备
        End Get
        Set(value As String)
            _全新安装准备 = value
        End Set
    End Property
    Private _全新安装准备 As String = "Full Install Preparation"

    ''' <summary>
    ''' 请选择支付途径和输入订单号及下单邮件
    ''' </summary>
    Public Overrides Property 请选择支付途径和输入订单号及下单邮件 As String
        Get
            Return _请选择支付途径和输入订单号及下单邮件
        End Get
        Set(value As String)
            _请选择支付途径和输入订单号及下单邮件 = value
        End Set
    End Property
    Private _请选择支付途径和输入订单号及下单邮件 As String = "Please select a payment method and enter the order number and order email"

    ''' <summary>
    ''' 接下来请于windows控制面板卸载本软
    ''' </summary>
    Public Overrides Property 接下来请于windows控制面板卸载本软 As String
        Get
            Return _接下来请于windows控制面板卸载本软
        End Get
        Set(value As String)
            _接下来请于windows控制面板卸载本软 = value
        End Set
    End Property
    Private _接下来请于windows控制面板卸载本软 As String = "Next, please uninstall this software in the Windows Control Panel"

    ''' <summary>
    ''' 请先选择原项目路径
    ''' </summary>
    Public Overrides Property 请先选择原项目路径 As String
        Get
            Return _请先选择原项目路径
        End Get
        Set(value As String)
            _请先选择原项目路径 = value
        End Set
    End Property
    Private _请先选择原项目路径 As String = "Please select the original project path first"

    ''' <summary>
    ''' 新旧路径必选
    ''' </summary>
    Public Overrides Property 新旧路径必选 As String
        Get
            Return _新旧路径必选
        End Get
        Set(value As String)
            _新旧路径必选 = value
        End Set
    End Property
    Private _新旧路径必选 As String = "Both new and old paths must be selected"

    ''' <summary>
    ''' 对SW的文件引用机制不够了解
    ''' </summary>
    Public Overrides Property 对SW的文件引用机制不够了解 As String
        Get
            Return _对SW的文件引用机制不够了解
        End Get
        Set(value As String)
            _对SW的文件引用机制不够了解 = value
        End Set
    End Property
    Private _对SW的文件引用机制不够了解 As String = "Not familiar enough with SW file reference mechanism"

    ''' <summary>
    ''' 已退出
    ''' </summary>
    Public Overrides Property 已退出 As String
        Get
            Return _已退出
        End Get
        Set(value As String)
            _已退出 = value
        End Set
    End Property
    Private _已退出 As String = "Left"

    ''' <summary>
    ''' 登录成功
    ''' </summary>
    ''' <summary>
    ''' 登录成功 and 登录失败 have separate fields. Nothing keeps them different from each other.
    ''' </summary>
    Public Overrides Property 登录成功 As String
        Get
            Return _登录成功
        End Get
        Set(value As String)
            _登录成功 = value
        End Set
    End Property
    Private _登录成功 As String = "Login Success"

    ''' <summary>
    ''' 登录失败
    ''' </summary>
    Public Overrides Property 登录失败 As String
        Get
            Return _登录失败
        End Get
        Set(value As String)
            _登录失败 = value
        End Set
    End Property
    Private _登录失败 As String = "Login failure"

    ''' <summary>
    ''' 注销设备失败
    ''' </summary>
    Public Overrides Property 注销设备失败 As String
        Get
            Return _注销设备失败
        End Get
        Set(value As String)
            _注销设备失败 = value
        End Set
    End Property
    Private _注销设备失败 As String = "Log out of device failed"

    ''' <summary>
    ''' 无生产文件导出请检查生产文件是否存放于Prod
    ''' </summary>
    Public Overrides Property 无生产文件导出请检查生产文件是否存放于Prod As String
        Get
            Return _无生产文件导出请检查生产文件是否存放于Prod
        End Get
        Set(value As String)
            _无生产文件导出请检查生产文件是否存放于Prod = value
        End Set
    End Property
    Private _无生产文件导出请检查生产文件是否存放于Prod As String = "0 production files can be exported. Please check if the production files are stored in Prod"

    ''' <summary>
    ''' 如修改安装路径
    ''' </summary>
    Public Overrides Property 如修改安装路径 As String
        Get
            Return _如修改安装路径
        End Get
        Set(value As String)
            _如修改安装路径 = value
        End Set
    End Property
    Private _如修改安装路径 As String = "If you modify the installation path to the original SWTDO directory"

    ''' <summary>
    ''' 数据后台不支持缩略图导出
    ''' </summary>
    Public Overrides Property 数据后台不支持缩略图导出 As String
        Get
            Return _数据后台不支持缩略图导出
        End Get
        Set(value As String)
            _数据后台不支持缩略图导出 = value
        End Set
    End Property
    Private _数据后台不支持缩略图导出 As String = "Data backend does not support thumbnail export"

    ''' <summary>
    ''' 实际导出文件数量为
    ''' </summary>
    ''' <summary>
    ''' 实际导出文件数量为 and its 2, 3 and 4 variants are four separate strings. None of them contains or
    ''' builds on another, and no count is inserted here.
    ''' </summary>
    Public Overrides Property 实际导出文件数量为 As String
        Get
            Return _实际导出文件数量为
        End Get
        Set(value As String)
            _实际导出文件数量为 = value
        End Set
    End Property
    Private _实际导出文件数量为 As String = "The actual number of exported files is 0"

    ''' <summary>
    ''' 实际导出文件数量为2
    ''' </summary>
    Public Overrides Property 实际导出文件数量为2 As String
        Get
            Return _实际导出文件数量为2
        End Get
        Set(value As String)
            _实际导出文件数量为2 = value
        End Set
    End Property
    Private _实际导出文件数量为2 As String = "The actual number of exported files is 0, of which the system file is 0."

    ''' <summary>
    ''' 实际导出文件数量为3
    ''' </summary>
    Public Overrides Property 实际导出文件数量为3 As String
        Get
            Return _实际导出文件数量为3
        End Get
        Set(value As String)
            _实际导出文件数量为3 = value
        End Set
    End Property
    Private _实际导出文件数量为3 As String = "The actual number of exported files is 0, of which the system file is 0, the production file is 0, and the attachment is 0"

    ''' <summary>
    ''' 实际导出文件数量为4
    ''' </summary>
    Public Overrides Property 实际导出文件数量为4 As String
        Get
            Return _实际导出文件数量为4
        End Get
        Set(value As String)
            _实际导出文件数量为4 = value
        End Set
    End Property
    Private _实际导出文件数量为4 As String = "The actual number of exported files is 0, of which the system file is 0, the production file is 0, the attachment is 0, and the three-dimensional view is 0."

    ''' <summary>
    ''' 邮件发送成功
    ''' </summary>
    ''' <summary>
    ''' 邮件发送成功 and 邮件发送失败 are independent. Setting one never clears the other.
    ''' </summary>
    Public Overrides Property 邮件发送成功 As String
        Get
            Return _邮件发送成功
        End Get
        Set(value As String)
            _邮件发送成功 = value
        End Set
    End Property
    Private _邮件发送成功 As String = "Email sent successfully"

    ''' <summary>
    ''' 邮件发送失败
    ''' </summary>
    Public Overrides Property 邮件发送失败 As String
        Get
            Return _邮件发送失败
        End Get
        Set(value As String)
            _邮件发送失败 = value
        End Set
    End Property
    Private _邮件发送失败 As String = "Mail sending failed"

    ''' <summary>
    ''' 请先登录网络账号
    ''' </summary>
    Public Overrides Property 请先登录网络账号 As String
        Get
            Return _请先登录网络账号
        End Get
        Set(value As String)
            _请先登录网络账号 = value
        End Set
    End Property
    Private _请先登录网络账号 As String = "Please login to the network account first"

    ''' <summary>
    ''' 请输入问题或意见
    ''' </summary>
    Public Overrides Property 请输入问题或意见 As String
        Get
            Return _请输入问题或意见
        End Get
        Set(value As String)
            _请输入问题或意见 = value
        End Set
    End Property
    Private _请输入问题或意见 As String = "Please enter questions or comments"

    ''' <summary>
    ''' 单机激活已完成请勿重复激活
    ''' </summary>
    Public Overrides Property 单机激活已完成请勿重复激活 As String
        Get
            Return _单机激活已完成请勿重复激活
        End Get
        Set(value As String)
            _单机激活已完成请勿重复激活 = value
        End Set
    End Property
    Private _单机激活已完成请勿重复激活 As String = "Single machine activation is complete, please do not reactivate"

    ''' <summary>
    ''' 退出
    ''' </summary>
    ''' <summary>
    ''' Separate from 已退出 and 批处理已强制中断. Each text is set and read on its own.
    ''' </summary>
    Public Overrides Property 退出 As String
        Get
            Return _退出
        End Get
        Set(value As String)
            _退出 = value
        End Set
    End Property
    Private _退出 As String = "Exit"

    ''' <summary>
    ''' 刹车
    ''' </summary>
    ''' <summary>
    ''' Separate from 左键刹车右键菜单. Changing one does not update the other.
    ''' </summary>
    Public Overrides Property 刹车 As String
        Get
            Return _刹车
        End Get
        Set(value As String)
            _刹车 = value
        End Set
    End Property
    Private _刹车 As String = "Brake"

    ''' <summary>
    ''' 批处理已强制中断
    ''' </summary>
    Public Overrides Property 批处理已强制中断 As String
        Get
            Return _批处理已强制中断
        End Get
        Set(value As String)
            _批处理已强制中断 = value
        End Set
    End Property
    Private _批处理已强制中断 As String = "Batch processing has been forcibly terminated"

    ''' <summary>
    ''' 左键刹车右键菜单
    ''' </summary>
    Public Overrides Property 左键刹车右键菜单 As String
        Get
            Return _左键刹车右键菜单
        End Get
        Set(value As String)
            _左键刹车右键菜单 = value
        End Set
    End Property
    Private _左键刹车右键菜单 As String = "Left click to brake, right click on the menu"

    ''' <summary>
    ''' 自动备份运行中
    ''' </summary>
    Public Overrides Property 自动备份运行中 As String
        Get
            Return _自动备份运行中
        End Get
        Set(value As String)
            _自动备份运行中 = value
        End Set
    End Property
    Private _自动备份运行中 As String = "Automatic Backup Running in Progress"

    ''' <summary>
    ''' 外挂表字段_名称
    ''' </summary>
    ''' <summary>
    ''' The 外挂表字段_ captions have their own fields. Setting 表字段_名称 does not change 外挂表字段_名称.
    ''' </summary>
    Public Overrides Property 外挂表字段_名称 As String
        Get
            Return _外挂表字段_名称
        End Get
        Set(value As String)
            _外挂表字段_名称 = value
        End Set
    End Property
    Private _外挂表字段_名称 As String = "Plugin_name"

    ''' <summary>
    ''' 外挂表字段_对象
    ''' </summary>
    Public Overrides Property 外挂表字段_对象 As String
        Get
            Return _外挂表字段_对象
        End Get
        Set(value As String)
            _外挂表字段_对象 = value
        End Set
    End Property
    Private _外挂表字段_对象 As String = "Plugin_Apply"

    ''' <summary>
    ''' 外挂表字段_工具分类
    ''' </summary>
    Public Overrides Property 外挂表字段_工具分类 As String
        Get
            Return _外挂表字段_工具分类
        End Get
        Set(value As String)
            _外挂表字段_工具分类 = value
        End Set
    End Property
    Private _外挂表字段_工具分类 As String = "Plugin_category"

    ''' <summary>
    ''' 外挂表字段_模块名
    ''' </summary>
    Public Overrides Property 外挂表字段_模块名 As String
        Get
            Return _外挂表字段_模块名
        End Get
        Set(value As String)
            _外挂表字段_模块名 = value
        End Set
    End Property
    Private _外挂表字段_模块名 As String = "Plugin_Module"

    ''' <summary>
    ''' 外挂表字段_说明
    ''' </summary>
    Public Overrides Property 外挂表字段_说明 As String
        Get
            Return _外挂表字段_说明
        End Get
        Set(value As String)
            _外挂表字段_说明 = value
        End Set
    End Property
    Private _外挂表字段_说明 As String = "Plugin_remark"

    ''' <summary>
    ''' 外挂表字段_工具路径
    ''' </summary>
    Public Overrides Property 外挂表字段_工具路径 As String
        Get
            Return _外挂表字段_工具路径
        End Get
        Set(value As String)
            _外挂表字段_工具路径 = value
        End Set
    End Property
    Private _外挂表字段_工具路径 As String = "Plugin_path"

    ''' <summary>
    ''' 外挂表字段_类型
    ''' </summary>
    Public Overrides Property 外挂表字段_类型 As String
        Get
            Return _外挂表字段_类型
        End Get
        Set(value As String)
            _外挂表字段_类型 = value
        End Set
    End Property
    Private _外挂表字段_类型 As String = "Plugin_Type"

    ''' <summary>
    ''' Prod表字段_清单名称
    ''' </summary>
    ''' <summary>
    ''' Each Prod表字段_ caption is stored independently. Nothing here prevents two captions from
    ''' having the same text, and nothing enforces a column order.
    ''' </summary>
    Public Overrides Property Prod表字段_清单名称 As String
        Get
            Return _Prod表字段_清单名称
        End Get
        Set(value As String)
            _Prod表字段_清单名称 = value
        End Set
    End Property
    Private _Prod表字段_清单名称 As String = "Prod_Name"

    ''' <summary>
    ''' 表字段_代号
    ''' </summary>
    ''' <summary>
    ''' 表字段_代号, 表字段_名称, 表字段_部件分类 and 表字段_配置 carry no Prod prefix. They are still separate fields
    ''' from the Prod表字段_ and 外挂表字段_ ones.
    ''' </summary>
    Public Overrides Property 表字段_代号 As String
        Get
            Return _表字段_代号
        End Get
        Set(value As String)
            _表字段_代号 = value
        End Set
    End Property
    Private _表字段_代号 As String = "code"

    ''' <summary>
    ''' 表字段_名称
    ''' </summary>
    Public Overrides Property 表字段_名称 As String
        Get
            Return _表字段_名称
        End Get
        Set(value As String)
            _表字段_名称 = value
        End Set
    End Property
    Private _表字段_名称 As String = "name"

    ''' <summary>
    ''' Prod表字段_版本
    ''' </summary>
    Public Overrides Property Prod表字段_版本 As String
        Get
            Return _Prod表字段_版本
        End Get
        Set(value As String)
            _Prod表字段_版本 = value
        End Set
    End Property
    Private _Prod表字段_版本 As String = "version"

    ''' <summary>
    ''' Prod表字段_数量
    ''' </summary>
    Public Overrides Property Prod表字段_数量 As String
        Get
            Return _Prod表字段_数量
        End Get
        Set(value As String)
            _Prod表字段_数量 = value
        End Set
    End Property
    Private _Prod表字段_数量 As String = "Quantity"

    ''' <summary>
    ''' Prod表字段_设计者
    ''' </summary>
    Public Overrides Property Prod表字段_设计者 As String
        Get
            Return _Prod表字段_设计者
        End Get
        Set(value As String)
            _Prod表字段_设计者 = value
        End Set
    End Property
    Private _Prod表字段_设计者 As String = "designer"

    ''' <summary>
    ''' Prod表字段_文件区分
    ''' </summary>
    Public Overrides Property Prod表字段_文件区分 As String
        Get
            Return _Prod表字段_文件区分
        End Get
        Set(value As String)
            _Prod表字段_文件区分 = value
        End Set
    End Property
    Private _Prod表字段_文件区分 As String = "Status"

    ''' <summary>
    ''' 表字段_部件分类
    ''' </summary>
    Public Overrides Property 表字段_部件分类 As String
        Get
            Return _表字段_部件分类
        End Get
        Set(value As String)
            _表字段_部件分类 = value
        End Set
    End Property
    Private _表字段_部件分类 As String = "category"

    ''' <summary>
    ''' Prod表字段_来源
    ''' </summary>
    Public Overrides Property Prod表字段_来源 As String
        Get
            Return _Prod表字段_来源
        End Get
        Set(value As String)
            _Prod表字段_来源 = value
        End Set
    End Property
    Private _Prod表字段_来源 As String = "Source"

    ''' <summary>
    ''' Prod表字段_扩展名
    ''' </summary>
    Public Overrides Property Prod表字段_扩展名 As String
        Get
            Return _Prod表字段_扩展名
        End Get
        Set(value As String)
            _Prod表字段_扩展名 = value
        End Set
    End Property
    Private _Prod表字段_扩展名 As String = "Ext"

    ''' <summary>
    ''' Prod表字段_标记
    ''' </summary>
    Public Overrides Property Prod表字段_标记 As String
        Get
            Return _Prod表字段_标记
        End Get
        Set(value As String)
            _Prod表字段_标记 = value
        End Set
    End Property
    Private _Prod表字段_标记 As String = "Tag"

    ''' <summary>
    ''' 表字段_配置
    ''' </summary>
    Public Overrides Property 表字段_配置 As String
        Get
            Return _表字段_配置
        End Get
        Set(value As String)
            _表字段_配置 = value
        End Set
    End Property
    Private _表字段_配置 As String = "config"

    ''' <summary>
    ''' Prod表字段_文件名
    ''' </summary>
    Public Overrides Property Prod表字段_文件名 As String
        Get
            Return _Prod表字段_文件名
        End Get
        Set(value As String)
            _Prod表字段_文件名 = value
        End Set
    End Property
    Private _Prod表字段_文件名 As String = "file"

    ''' <summary>
    ''' Prod表字段_路径
    ''' </summary>
    Public Overrides Property Prod表字段_路径 As String
        Get
            Return _Prod表字段_路径
        End Get
        Set(value As String)
            _Prod表字段_路径 = value
        End Set
    End Property
    Private _Prod表字段_路径 As String = "Path"

    ''' <summary>
    ''' Prod表字段_工艺
    ''' </summary>
    Public Overrides Property Prod表字段_工艺 As String
        Get
            Return _Prod表字段_工艺
        End Get
        Set(value As String)
            _Prod表字段_工艺 = value
        End Set
    End Property
    Private _Prod表字段_工艺 As String = "technology"

    ''' <summary>
    ''' Prod表字段_喷涂
    ''' </summary>
    Public Overrides Property Prod表字段_喷涂 As String
        Get
            Return _Prod表字段_喷涂
        End Get
        Set(value As String)
            _Prod表字段_喷涂 = value
        End Set
    End Property
    Private _Prod表字段_喷涂 As String = "Vector"

    ''' <summary>
    ''' Prod表字段_型号
    ''' </summary>
    Public Overrides Property Prod表字段_型号 As String
        Get
            Return _Prod表字段_型号
        End Get
        Set(value As String)
            _Prod表字段_型号 = value
        End Set
    End Property
    Private _Prod表字段_型号 As String = "spec"

    ''' <summary>
    ''' Prod表字段_素材
    ''' </summary>
    Public Overrides Property Prod表字段_素材 As String
        Get
            Return _Prod表字段_素材
        End Get
        Set(value As String)
            _Prod表字段_素材 = value
        End Set
    End Property
    Private _Prod表字段_素材 As String = "Material"

    ''' <summary>
    ''' Prod表字段_质量
    ''' </summary>
    Public Overrides Property Prod表字段_质量 As String
        Get
            Return _Prod表字段_质量
        End Get
        Set(value As String)
            _Prod表字段_质量 = value
        End Set
    End Property
    Private _Prod表字段_质量 As String = "Quality"

    ''' <summary>
    ''' Prod表字段_表面积
    ''' </summary>
    Public Overrides Property Prod表字段_表面积 As String
        Get
            Return _Prod表字段_表面积
        End Get
        Set(value As String)
            _Prod表字段_表面积 = value
        End Set
    End Property
    Private _Prod表字段_表面积 As String = "Area"

    ''' <summary>
    ''' 置顶展开面
    ''' </summary>
    Public Overrides Property 置顶展开面 As String
        Get
            Return _置顶展开面
        End Get
        Set(value As String)
            _置顶展开面 = value
        End Set
    End Property
    Private _置顶展开面 As String = "Top Review Window"

    ''' <summary>
    ''' 已钉住
    ''' </summary>
    ''' <summary>
    ''' 已钉住 and 已悬浮 are two independent strings. Nothing here ties either one to a pinned or
    ''' floating state.
    ''' </summary>
    Public Overrides Property 已钉住 As String
        Get
            Return _已钉住
        End Get
        Set(value As String)
            _已钉住 = value
        End Set
    End Property
    Private _已钉住 As String = "already Keep the Review Window always on top"

    ''' <summary>
    ''' 已悬浮
    ''' </summary>
    Public Overrides Property 已悬浮 As String
        Get
            Return _已悬浮
        End Get
        Set(value As String)
            _已悬浮 = value
        End Set
    End Property
    Private _已悬浮 As String = "already topped"

    ''' <summary>
    ''' Part表字段_更新时间
    ''' </summary>
    ''' <summary>
    ''' The Part表字段_ captions are stored apart from the Prod表字段_ ones, even where the wording would
    ''' match.
    ''' </summary>
    Public Overrides Property Part表字段_更新时间 As String
        Get
            Return _Part表字段_更新时间
        End Get
        Set(value As String)
            _Part表字段_更新时间 = value
        End Set
    End Property
    Private _Part表字段_更新时间 As String = "UpdateTime"

    ''' <summary>
    ''' Part表字段_备用1
    ''' </summary>
    ''' <summary>
    ''' Stored and returned as assigned, like every other caption in this class.
    ''' </summary>
    Public Overrides Property Part表字段_备用1 As String
        Get
            Return _Part表字段_备用1
        End Get
        Set(value As String)
            _Part表字段_备用1 = value
        End Set
    End Property
    Private _Part表字段_备用1 As String = "Spare1"

    ''' <summary>
    ''' Part表字段_参数串
    ''' </summary>
    ''' <summary>
    ''' Each member replaces the Language_zh property with an auto-implemented one that has its own
    ''' backing field and never calls MyBase. A text read through this class is Nothing until it is
    ''' assigned on this class; the Chinese value is not used as a fallback.
    ''' </summary>
    Public Overrides Property Part表字段_参数串 As String = "Params"

    ''' <summary>
    ''' Part表字段_路径
    ''' </summary>
    Public Overrides Property Part表字段_路径 As String = "Path"

    ''' <summary>
    ''' Part表字段_已参数化
    ''' </summary>
    Public Overrides Property Part表字段_已参数化 As String = "Parameterized"

    ''' <summary>
    ''' Parm顶级路径
    ''' </summary>
    Public Overrides Property Parm顶级路径 As String = "Top level path"

    ''' <summary>
    ''' Parm缩略图
    ''' </summary>
    Public Overrides Property Parm缩略图 As String = "Thumbnail"

    ''' <summary>
    ''' Parm重命名
    ''' </summary>
    Public Overrides Property Parm重命名 As String = "Rename"

    ''' <summary>
    ''' Parm增量
    ''' </summary>
    Public Overrides Property Parm增量 As String = "Incremental"

    ''' <summary>
    ''' Parm下限
    ''' </summary>
    Public Overrides Property Parm下限 As String = "Lower limit"

    ''' <summary>
    ''' Parm上限
    ''' </summary>
    Public Overrides Property Parm上限 As String = "Upper limit"

    ''' <summary>
    ''' Parm尺寸名
    ''' </summary>
    Public Overrides Property Parm尺寸名 As String = "dimension"

    ''' <summary>
    ''' Parm阵列
    ''' </summary>
    Public Overrides Property Parm阵列 As String = "Array"

    ''' <summary>
    ''' Parm尺寸值
    ''' </summary>
    Public Overrides Property Parm尺寸值 As String = "Value"

    ''' <summary>
    ''' Parm缩写
    ''' </summary>
    Public Overrides Property Parm缩写 As String = "Abbr"

    ''' <summary>
    ''' Parm图片路径
    ''' </summary>
    Public Overrides Property Parm图片路径 As String = "Image path"

    ''' <summary>
    ''' Parm配置
    ''' </summary>
    Public Overrides Property Parm配置 As String = "Configuration"

    ''' <summary>
    ''' Parm方程式
    ''' </summary>
    Public Overrides Property Parm方程式 As String = "Formula"

    ''' <summary>
    ''' Parm参数化部件
    ''' </summary>
    Public Overrides Property Parm参数化部件 As String = "Parameterized component"

    ''' <summary>
    ''' Parm可压缩实例
    ''' </summary>
    Public Overrides Property Parm可压缩实例 As String = "Compress instance"

    ''' <summary>
    ''' Parm多配置实例
    ''' </summary>
    Public Overrides Property Parm多配置实例 As String = "confParam"

    ''' <summary>
    ''' 不符合增量指定推荐设置为
    ''' </summary>
    Public Overrides Property 不符合增量指定推荐设置为 As String = "Does not meet the incremental specified recommendation set as"

    ''' <summary>
    ''' 备份表字段_缩略图
    ''' </summary>
    Public Overrides Property 备份表字段_缩略图 As String = "img"

    ''' <summary>
    ''' 备份表字段_关键词
    ''' </summary>
    Public Overrides Property 备份表字段_关键词 As String = "keywords"

    ''' <summary>
    ''' 备份表字段_重要等级
    ''' </summary>
    Public Overrides Property 备份表字段_重要等级 As String = "priority"

    ''' <summary>
    ''' 备份表字段_变更时间
    ''' </summary>
    Public Overrides Property 备份表字段_变更时间 As String = "timestamp"

    ''' <summary>
    ''' 备份表字段_变更内容
    ''' </summary>
    Public Overrides Property 备份表字段_变更内容 As String = "des"

    ''' <summary>
    ''' 备份表字段_打包路径
    ''' </summary>
    Public Overrides Property 备份表字段_打包路径 As String = "path"

    ''' <summary>
    ''' 备份表字段_项目名称
    ''' </summary>
    Public Overrides Property 备份表字段_项目名称 As String = "title"

    ''' <summary>
    ''' 备份表字段_图片路径
    ''' </summary>
    Public Overrides Property 备份表字段_图片路径 As String = "imgPath"

    ''' <summary>
    ''' 迁移后的项目仅可通过DataControl导出生产文件
    ''' </summary>
    Public Overrides Property 迁移后的项目仅可通过DataControl导出生产文件 As String = "The migrated project can only export production files through DataControl"

    ''' <summary>
    ''' dgvcutlist字段_部件路径
    ''' </summary>
    Public Overrides Property dgvcutlist字段_部件路径 As String = "Part Path"

    ''' <summary>
    ''' dgvcutlist字段_切割清单项目名
    ''' </summary>
    Public Overrides Property dgvcutlist字段_切割清单项目名 As String = "Cutting List/Item Name"

    ''' <summary>
    ''' dgvcutlist字段_属性名
    ''' </summary>
    Public Overrides Property dgvcutlist字段_属性名 As String = "Property Name"

    ''' <summary>
    ''' dgvcutlist字段_属性值
    ''' </summary>
    Public Overrides Property dgvcutlist字段_属性值 As String = "Property Value"

    ''' <summary>
    ''' 未选择任何数据
    ''' </summary>
    Public Overrides Property 未选择任何数据 As String = "No data selected"

    ''' <summary>
    ''' 没有记录不能导出数据
    ''' </summary>
    Public Overrides Property 没有记录不能导出数据 As String = "No records exist, data cannot be exported"

    ''' <summary>
    ''' 文件保存位置
    ''' </summary>
    Public Overrides Property 文件保存位置 As String = "File save location"

    ''' <summary>
    ''' 数据导出成功
    ''' </summary>
    Public Overrides Property 数据导出成功 As String = "Data export successful"

    ''' <summary>
    ''' 已删除条数提示
    ''' </summary>
    Public Overrides Property 已删除条数提示 As String = "Deleted record count has been completed"

    ''' <summary>
    ''' 文件不存在
    ''' </summary>
    Public Overrides Property 文件不存在 As String = "File does not exist"

    ''' <summary>
    ''' 该路径备份已不存在
    ''' </summary>
    Public Overrides Property 该路径备份已不存在 As String = "This route backup has not been saved workspace are skipped."

    ''' <summary>
    ''' 激活校验失败
    ''' </summary>
    Public Overrides Property 激活校验失败 As String = "Activation verification failed"

    ''' <summary>
    ''' 机器码已复制到剪贴板
    ''' </summary>
    Public Overrides Property 机器码已复制到剪贴板 As String = "Machine code copied to clipboard"

    ''' <summary>
    ''' 请输入用激活码
    ''' </summary>
    Public Overrides Property 请输入用激活码 As String = "Please enter the activation code"

    ''' <summary>
    ''' 激活码无效
    ''' </summary>
    Public Overrides Property 激活码无效 As String = "Activation code is invalid"

    ''' <summary>
    ''' 2Prodpath未设置.xml
    ''' </summary>
    Public Overrides Property 初始化提示行1 As String = "Cutting list name and file name error: Prod path is not set. Please go to system initialization - database file - SWTDO.XML to set path attribute 1 and restart the software"

    ''' <summary>
    ''' 3通用编码表无代号
    ''' </summary>
    Public Overrides Property 初始化提示行2 As String = "Cutting list name and file name error: Missing universal code table data. Please complete the system initialization again"

    ''' <summary>
    ''' 4可能是默认修书者不存在
    ''' </summary>
    Public Overrides Property 初始化提示行3 As String = "Cutting list name error: The default modification person may not exist. Please select the default modification person"

    ''' <summary>
    ''' 数据库初始化提示
    ''' </summary>
    Public Overrides Property 数据库初始化提示 As String = "Database initialization hint"

    ''' <summary>
    ''' 数据库初始化完成
    ''' </summary>
    Public Overrides Property 数据库初始化完成 As String = "Database initialization completed"

    ''' <summary>
    ''' 数据库初始化失败因为
    ''' </summary>
    Public Overrides Property 数据库初始化失败因为 As String = "Database initialization failure due to"

    ''' <summary>
    ''' 数据导出完成并保存于
    ''' </summary>
    Public Overrides Property 数据导出完成并保存于 As String = "Data export completed and saved to"

    ''' <summary>
    ''' 数据导出失败因为
    ''' </summary>
    Public Overrides Property 数据导出失败因为 As String = "Data export failure due to"

    ''' <summary>
    ''' 数据库压缩完成
    ''' </summary>
    Public Overrides Property 数据库压缩完成 As String = "Database compression completed"

    ''' <summary>
    ''' 数据库压缩失败因为
    ''' </summary>
    Public Overrides Property 数据库压缩失败因为 As String = "Database Compression Failed due to"

    ''' <summary>
    ''' 提示单机激活许可备份失败
    ''' </summary>
    Public Overrides Property 提示单机激活许可备份失败 As String = "Prompt single machine activation license backup failed"

    ''' <summary>
    ''' 提示用户信息备份失败
    ''' </summary>
    Public Overrides Property 提示用户信息备份失败 As String = "User information backup failed"

    ''' <summary>
    ''' 重要
    ''' </summary>
    Public Overrides Property 重要 As String = "important"

    ''' <summary>
    ''' 提示数据库备份失败
    ''' </summary>
    Public Overrides Property 提示数据库备份失败 As String = "Tip database backup failed"

    ''' <summary>
    ''' 提示配置文件备份失败
    ''' </summary>
    Public Overrides Property 提示配置文件备份失败 As String = "Promptly profile backup failed"

    ''' <summary>
    ''' 系统备份完成通知
    ''' </summary>
    Public Overrides Property 系统备份完成通知 As String = "System backup completion notification"

    ''' <summary>
    ''' 系统备份失败通知
    ''' </summary>
    Public Overrides Property 系统备份失败通知 As String = "System backup failure notification"

    ''' <summary>
    ''' 系统还原完成通知
    ''' </summary>
    Public Overrides Property 系统还原完成通知 As String = "System restoration completion notification"

    ''' <summary>
    ''' 系统还原失败通知
    ''' </summary>
    Public Overrides Property 系统还原失败通知 As String = "System restoration failure notification"

    ''' <summary>
    ''' 本命令不可独立运行
    ''' </summary>
    Public Overrides Property 本命令不可独立运行 As String = "This command cannot be executed independently"

    ''' <summary>
    ''' 未连接网络
    ''' </summary>
    Public Overrides Property 未连接网络 As String = "Not connected to the internet"

    ''' <summary>
    ''' 正在使用代理服务器
    ''' </summary>
    Public Overrides Property 正在使用代理服务器 As String = "Using proxy servers"

    ''' <summary>
    ''' ﾕｰｻﾞﾃﾞｰﾀ正確
    ''' </summary>
    ''' <summary>
    ''' Member names must match the base declarations exactly, including mixed scripts and leading
    ''' underscores. Renaming one side alone breaks the Overrides and stops compilation.
    ''' </summary>
    Public Overrides Property ﾕｰｻﾞﾃﾞｰﾀ正確 As String = "User data accuracy"

    ''' <summary>
    ''' 更新情報準備中
    ''' </summary>
    Public Overrides Property 更新情報準備中 As String = "Updating information preparation"

    ''' <summary>
    ''' 未检查到任何更新
    ''' </summary>
    Public Overrides Property 未检查到任何更新 As String = "No updates checked"

    ''' <summary>
    ''' 该版本
    ''' </summary>
    Public Overrides Property 该版本 As String = "This version"

    ''' <summary>
    ''' 已是最新版本
    ''' </summary>
    Public Overrides Property 已是最新版本 As String = "Already the latest version"

    ''' <summary>
    ''' 当前最新版本为
    ''' </summary>
    Public Overrides Property 当前最新版本为 As String = "The current latest version is"

    ''' <summary>
    ''' 即将下载
    ''' </summary>
    Public Overrides Property 即将下载 As String = ", is about to download the latest version of the Installation package."

    ''' <summary>
    ''' 下载完成
    ''' </summary>
    Public Overrides Property 下载完成 As String = "Download completed"

    ''' <summary>
    ''' 更新完成
    ''' </summary>
    Public Overrides Property 更新完成 As String = "Update completed"

    ''' <summary>
    ''' 请先完成模块注册
    ''' </summary>
    Public Overrides Property 请先完成模块注册 As String = "Complete module registration first."

    ''' <summary>
    ''' 请先完成模块预设置
    ''' </summary>
    Public Overrides Property 请先完成模块预设置 As String = "Complete module preset."

    ''' <summary>
    ''' 请查看禁用邮件列表
    ''' </summary>
    Public Overrides Property 请查看禁用邮件列表 As String = "Please review the disabled email list."

    ''' <summary>
    ''' 提示删除SW设计库
    ''' </summary>
    Public Overrides Property 提示删除SW设计库 As String = "Deleting the Solidworks default design library will affect part addition and file selection for module settings."

    ''' <summary>
    ''' 初始项目序号不可小于1
    ''' </summary>
    ''' <summary>
    ''' This and 初始项目序号不可为0 are separate properties. Assigning one leaves the other unset.
    ''' </summary>
    Public Overrides Property 初始项目序号不可小于1 As String = "The initial serial number of the partCode cannot be less than 1."

    ''' <summary>
    ''' _法兰
    ''' </summary>
    Public Overrides Property _法兰 As String = "_blade"

    ''' <summary>
    ''' 空格法兰
    ''' </summary>
    Public Overrides Property 空格法兰 As String = "blank blade"

    ''' <summary>
    ''' 请输入设计者
    ''' </summary>
    Public Overrides Property 请输入设计者 As String = "Please enter designer"

    ''' <summary>
    ''' 测试项目
    ''' </summary>
    Public Overrides Property 测试项目 As String = "Testing project"

    ''' <summary>
    ''' 模板文件部署已完成
    ''' </summary>
    Public Overrides Property 模板文件部署已完成 As String = "Template file deployment completed"

    ''' <summary>
    ''' 机械锁已创建
    ''' </summary>
    Public Overrides Property 机械锁已创建 As String = "Machine lock has been created"

    ''' <summary>
    ''' 部署确认
    ''' </summary>
    Public Overrides Property 部署确认 As String = "Deployment Confirmation"

    ''' <summary>
    ''' 初始项目序号不可为0
    ''' </summary>
    Public Overrides Property 初始项目序号不可为0 As String = "The initial serial number of the Code cannot be 0."

    ''' <summary>
    ''' 星参数必填
    ''' </summary>
    Public Overrides Property 星参数必填 As String = "可保留的数量（*）必填"

    ''' <summary>
    ''' 部件初始序号应大于最大序号
    ''' </summary>
    Public Overrides Property 部件初始序号应大于最大序号 As String = "The initial serial number of the part should be greater than the maximum serial number."

    ''' <summary>
    ''' 项目初始序号应大于最大序号
    ''' </summary>
    Public Overrides Property 项目初始序号应大于最大序号 As String = "The initial serial number of the component project should be greater than the maximum serial number."

    ''' <summary>
    ''' 反对C盘
    ''' </summary>
    Public Overrides Property 反对C盘 As String = "Against the C drive."

    ''' <summary>
    ''' 建议D E盘
    ''' </summary>
    Public Overrides Property 建议DE盘 As String = "Suggest D or E drive."

    ''' <summary>
    ''' SY系统备份
    ''' </summary>
    Public Overrides Property 提示SY系统备份 As String = "Do you need to backup the SY system?"

    ''' <summary>
    ''' 是否继续运行
    ''' </summary>
    Public Overrides Property 是否继续运行 As String = "Do you want to continue running?"

    ''' <summary>
    ''' 务请创建一个项目
    ''' </summary>
    Public Overrides Property 务请创建一个项目 As String = "Please create a project."

    ''' <summary>
    ''' 属性标签模板创建完成
    ''' </summary>
    Public Overrides Property 属性标签模板创建完成 As String = "Attribute tag template creation completed."

    ''' <summary>
    ''' 初始化已完成
    ''' </summary>
    Public Overrides Property 初始化已完成 As String = "Initialization is complete."

    ''' <summary>
    ''' 删除Locked
    ''' </summary>
    Public Overrides Property 删除Locked As String = "Delete MeLocked file."

    ''' <summary>
    ''' 创建项目
    ''' </summary>
    Public Overrides Property 创建项目 As String = "Create project"

    ''' <summary>
    ''' 请输入待创建项目名称
    ''' </summary>
    Public Overrides Property 请输入待创建项目名称 As String = "Please enter the name of the project to be created"

    ''' <summary>
    ''' 请输入部件名称
    ''' </summary>
    Public Overrides Property 请输入部件名称 As String = "Please enter a component name"

    ''' <summary>
    ''' 该项目路径已存在
    ''' </summary>
    Public Overrides Property 该项目路径已存在 As String = "This project path already exists"

    ''' <summary>
    ''' 已创建
    ''' </summary>
    Public Overrides Property 已创建 As String = "Created"

    ''' <summary>
    ''' 请先创建项目路径
    ''' </summary>
    Public Overrides Property 请先创建项目路径 As String = "Please create the project path first"

    ''' <summary>
    ''' 文件已经存在
    ''' </summary>
    Public Overrides Property 文件已经存在 As String = "File already exists"

    ''' <summary>
    ''' 项目文件夹
    ''' </summary>
    Public Overrides Property 项目文件夹 As String = "Project Folder"

    ''' <summary>
    ''' 多个SW启动警告
    ''' </summary>
    Public Overrides Property 多个SW启动警告 As String = "Multiple SW launch alerts"

    ''' <summary>
    ''' SW文件夹Prod文件夹备份系统文件夹应不同
    ''' </summary>
    Public Overrides Property SW文件夹Prod文件夹备份系统文件夹应不同 As String = "The SW folder, Prod folder, and backup system folder should be different."

    ''' <summary>
    ''' 请添加No1
    ''' </summary>
    Public Overrides Property 请添加No1 As String = "Please start with the number 1"

    ''' <summary>
    ''' 请检查文件区分格式
    ''' </summary>
    Public Overrides Property 请检查文件区分格式 As String = "Please check the file format."

    ''' <summary>
    ''' 请先处理失败文件
    ''' </summary>
    Public Overrides Property 请先处理失败文件 As String = "Please handle the failed files first."

    ''' <summary>
    ''' 请添加名称
    ''' </summary>
    Public Overrides Property 请添加名称 As String = "Please add the name."

    ''' <summary>
    ''' Prod清单创建失败失败可能原因如下
    ''' </summary>
    Public Overrides Property Prod清单创建失败失败可能原因如下 As String = "Creation of the Prod list failed. The possible reasons are as follows"

    ''' <summary>
    ''' 重复代号移除
    ''' </summary>
    Public Overrides Property 重复代号移除 As String = "Duplicate code removed"

    ''' <summary>
    ''' 预定义
    ''' </summary>
    Public Overrides Property 预定义 As String = "Predefined"

    ''' <summary>
    ''' 计算值
    ''' </summary>
    Public Overrides Property 计算值 As String = "Calculated value"

    ''' <summary>
    ''' 请通过筛选输入Prod清单名称
    ''' </summary>
    Public Overrides Property 请通过筛选输入Prod清单名称 As String = "Please enter the Prod list name by filtering"

    ''' <summary>
    ''' 无子元件被选中提示
    ''' </summary>
    Public Overrides Property 无子元件被选中提示 As String = "No subcomponent selected hint"

    ''' <summary>
    ''' 无子元件被选中是否将装配全部子元件保存为独立文件
    ''' </summary>
    Public Overrides Property 无子元件被选中是否将装配全部子元件保存为独立文件 As String = "No subcomponent is selected. Do you want to save all subcomponents in the assembly as standalone files?"

    ''' <summary>
    ''' 该部件为无附件记录
    ''' </summary>
    Public Overrides Property 该部件为无附件记录 As String = "This part is recorded without attachments."

    ''' <summary>
    ''' 请完成初始化过程
    ''' </summary>
    Public Overrides Property 请完成初始化过程 As String = "Please complete the initialization process."

    ''' <summary>
    ''' 当前文件路径是
    ''' </summary>
    Public Overrides Property 当前文件路径是 As String = "What is the current file path?"

    ''' <summary>
    ''' 本命令仅支持第3
    ''' </summary>
    Public Overrides Property 本命令仅支持第3 As String = "This command only supports the third layer of the main assembly."

    ''' <summary>
    ''' 本命令仅支持SW2019及以上版本
    ''' </summary>
    Public Overrides Property 本命令仅支持SW2019及以上版本 As String = "This command is only supported in SW2019 and above."

    ''' <summary>
    ''' SW2018以下版本应谨慎使用
    ''' </summary>
    Public Overrides Property SW2018以下版本应谨慎使用 As String = "Version below SW2018 should be used with caution."

    ''' <summary>
    ''' 缩略图并未删除
    ''' </summary>
    Public Overrides Property 缩略图并未删除 As String = "Thumbnail has not been deleted."

    ''' <summary>
    ''' 备份文件并未删除
    ''' </summary>
    Public Overrides Property 备份文件并未删除 As String = "The backup files have not been deleted."

    ''' <summary>
    ''' 数量大于1的部件不可刷新
    ''' </summary>
    ''' <summary>
    ''' Every property here is an auto-implemented override with no initializer, so each one reads
    ''' Nothing until something assigns it. An overriding auto-property keeps its own backing field,
    ''' so a value stored here is what callers get through a Language_en instance, even when they
    ''' hold it as Language_zh. Renaming a property here breaks the build, because Overrides needs a
    ''' matching Overridable member in Language_zh.
    ''' </summary>
    Public Overrides Property 数量大于1的部件不可刷新 As String = "Components with quantities greater than 1 cannot be updated."

    ''' <summary>
    ''' 移动到Prod
    ''' </summary>
    Public Overrides Property 移动到Prod As String = "Move to Prod."

    ''' <summary>
    ''' 件生产文件未经替换
    ''' </summary>
    Public Overrides Property 件生产文件未经替换 As String = "The document was not replaced before production."

    ''' <summary>
    ''' 是否清除Prod存储库外原文件
    ''' </summary>
    Public Overrides Property 是否清除Prod存储库外原文件 As String = "Do you want to clear the original files outside of the Prod repository?"

    ''' <summary>
    ''' 移动了
    ''' </summary>
    Public Overrides Property 移动了 As String = "Moved"

    ''' <summary>
    ''' 替换了
    ''' </summary>
    Public Overrides Property 替换了 As String = "Replaced"

    ''' <summary>
    ''' 在SW文件同级目录发现生产文件
    ''' </summary>
    Public Overrides Property 在SW文件同级目录发现生产文件 As String = "Production files were identified in the same directory as the SolidWorks file."

    ''' <summary>
    ''' 如果Prod存储库中已存在相同文件
    ''' </summary>
    Public Overrides Property 如果Prod存储库中已存在相同文件 As String = "If an identical file already exists in the Prod repository."

    ''' <summary>
    ''' 仅装配下可添加数量属性
    ''' </summary>
    Public Overrides Property 仅装配下可添加数量属性 As String = "The quantity attribute can only be added under the assembly."

    ''' <summary>
    ''' 属性中的数量逻辑不同于Prod中的数量将不同步变更应知悉
    ''' </summary>
    Public Overrides Property 属性中的数量逻辑不同于Prod中的数量将不同步变更应知悉 As String = "The logic of quantity in attributes differs from that in Prod, and changes will not be synchronized. It should be known."

    ''' <summary>
    ''' 不支持路径批处理赋予数量
    ''' </summary>
    Public Overrides Property 不支持路径批处理赋予数量 As String = "Path batch processing does not support assigning quantities."

    ''' <summary>
    ''' Prodtools不建议添加属性数量
    ''' </summary>
    Public Overrides Property Prodtools不建议添加属性数量 As String = "ProdTools does not suggest adding attribute quantities."

    ''' <summary>
    ''' 请输入占位位数
    ''' </summary>
    Public Overrides Property 请输入占位位数 As String = "Please enter the number of digits."

    ''' <summary>
    ''' ProdTool装配名
    ''' </summary>
    ''' <summary>
    ''' The ProdTool_ labels follow the same rule as the rest. A new label must exist in Language_zh
    ''' before it can be overridden here, and an English value left unset stays Nothing.
    ''' </summary>
    Public Overrides Property ProdTool_装配名 As String = "ProdTool assembly name"

    ''' <summary>
    ''' ProdTool短日期
    ''' </summary>
    Public Overrides Property ProdTool_短日期 As String = "ProdTool short date"

    ''' <summary>
    ''' ProdTool版本自定义
    ''' </summary>
    Public Overrides Property ProdTool_版本自定义 As String = "ProdTool version customization"

    ''' <summary>
    ''' ProdTool_TDO项目名有扩展
    ''' </summary>
    Public Overrides Property ProdTool_TDO项目名有扩展 As String = "ProdTool_TDO project name has extension."

    ''' <summary>
    ''' ProdTool_TDO项目名
    ''' </summary>
    Public Overrides Property ProdTool_TDO项目名 As String = "ProdTool_TDO Project Name"

    ''' <summary>
    ''' ProdTool_文件名
    ''' </summary>
    Public Overrides Property ProdTool_文件名 As String = "ProdTool_File Name"

    ''' <summary>
    ''' ProdTool_位限数
    ''' </summary>
    Public Overrides Property ProdTool_位限数 As String = "ProdTool_Bit Limit Number"

    ''' <summary>
    ''' ProdTool_TDO代号
    ''' </summary>
    Public Overrides Property ProdTool_TDO代号 As String = "TDO code for ProdTool"

    ''' <summary>
    ''' ProdTool_属性
    ''' </summary>
    Public Overrides Property ProdTool_属性 As String = "ProdTool_Attribute"

    ''' <summary>
    ''' ProdTool_自定义
    ''' </summary>
    Public Overrides Property ProdTool_自定义 As String = "ProdTool_Custom"

    ''' <summary>
    ''' ProdTool_自然数
    ''' </summary>
    Public Overrides Property ProdTool_自然数 As String = "Prodtool: Natural number"

    ''' <summary>
    ''' ProdTool_层级
    ''' </summary>
    Public Overrides Property ProdTool_层级 As String = "ProdTool_level"

    ''' <summary>
    ''' ProdTool_组件标记
    ''' </summary>
    Public Overrides Property ProdTool_组件标记 As String = "ProdTool_Component markup"

    ''' <summary>
    ''' ProdTool_零件标记
    ''' </summary>
    Public Overrides Property ProdTool_零件标记 As String = "ProdTool_Part Marking"

    ''' <summary>
    ''' 扩展
    ''' </summary>
    Public Overrides Property 扩展 As String = "Extension"

    ''' <summary>
    ''' 工号
    ''' </summary>
    Public Overrides Property 工号 As String = "Employee ID"

    ''' <summary>
    ''' 部件序号
    ''' </summary>
    Public Overrides Property 部件序号 As String = "Part Serial Number"

    ''' <summary>
    ''' 请勿重复使用
    ''' </summary>
    Public Overrides Property 请勿重复使用 As String = "Do not use again!"

    ''' <summary>
    ''' 特征字符
    ''' </summary>
    Public Overrides Property 特征字符 As String = "Characteristic character"

    ''' <summary>
    ''' 特征字符必填
    ''' </summary>
    Public Overrides Property 特征字符必填 As String = "Characteristic character is required."

    ''' <summary>
    ''' 必须包括自然数或TDO代号
    ''' </summary>
    Public Overrides Property 必须包括自然数或TDO代号 As String = "Must include natural number or TDO code."

    ''' <summary>
    ''' 请20位以内
    ''' </summary>
    Public Overrides Property 请20位以内 As String = "Less than or equal to twenty digits"

    ''' <summary>
    ''' 已保存
    ''' </summary>
    Public Overrides Property 已保存 As String = "Saved"

    ''' <summary>
    ''' 已清除
    ''' </summary>
    Public Overrides Property 已清除 As String = "removed"

    ''' <summary>
    ''' 存在重复新名称
    ''' </summary>
    Public Overrides Property 存在重复新名称 As String = "A duplicate new name exists."

    ''' <summary>
    ''' UAC设置提示
    ''' </summary>
    Public Overrides Property UAC设置提示 As String = "UAC setup information"

    ''' <summary>
    ''' 打包目标路径不为空提示
    ''' </summary>
    Public Overrides Property 打包目标路径不为空提示 As String = "The target path is not empty prompt."

    ''' <summary>
    ''' 文件占用无法清除
    ''' </summary>
    Public Overrides Property 文件占用无法清除 As String = "File occupation cannot be cleared"

    ''' <summary>
    ''' 没有粉色待修改属性
    ''' </summary>
    Public Overrides Property 没有粉色待修改属性 As String = "There is no pink attribute to be modified."

    ''' <summary>
    ''' 属性修改完成前禁止排序
    ''' </summary>
    Public Overrides Property 属性修改完成前禁止排序 As String = "Sorting is prohibited until the attribute modification is completed."

    ''' <summary>
    ''' 不可为空
    ''' </summary>
    Public Overrides Property 不可为空 As String = "Cannot be empty!"

    ''' <summary>
    ''' 需要切割清单信息yesnocancel
    ''' </summary>
    Public Overrides Property 需要切割清单信息yesnocancel As String = "Yes = Require standard format cutting list information; No = Proceed without cutting list information; Cancel = Stop execution, I need to clean up the file and bulk add properties before running"

    ''' <summary>
    ''' 需要切割清单信息yesno
    ''' </summary>
    Public Overrides Property 需要切割清单信息yesno As String = "Yes = Requires standard format information. No = Terminate command."

    ''' <summary>
    ''' 本命令要求工程图与部件同名要求部件与工程图在同级目录下
    ''' </summary>
    Public Overrides Property 本命令要求工程图与部件同名要求部件与工程图在同级目录下 As String = "This command requires the drawing and component to have the same name and be in the same directory."

    ''' <summary>
    ''' 没有多实体可以提取信息
    ''' </summary>
    Public Overrides Property 没有多实体可以提取信息 As String = "No multiple entities to extract information."

    ''' <summary>
    ''' 批量模式将删除所有已经存在的同名工程图
    ''' </summary>
    Public Overrides Property 批量模式将删除所有已经存在的同名工程图 As String = "Batch mode will delete all existing drawings with the same name."

    ''' <summary>
    ''' 请完成切割清单属性修改再做输出
    ''' </summary>
    Public Overrides Property 请完成切割清单属性修改再做输出 As String = "Please complete editing the cut list attributes before exporting."

    ''' <summary>
    ''' 文件名插入到Description
    ''' </summary>
    Public Overrides Property 文件名插入到Description As String = "Insert your file name into the Description."

    ''' <summary>
    ''' 在零件中是否存在对应的切割清单项目名
    ''' </summary>
    Public Overrides Property 在零件中是否存在对应的切割清单项目名 As String = "Does a corresponding cut list item name exist in the part?"

    ''' <summary>
    ''' 改写切割清单项目名不可修改其他
    ''' </summary>
    Public Overrides Property 改写切割清单项目名不可修改其他 As String = "Do not modify other aspects when changing the item name in the cut list."

    ''' <summary>
    ''' 设计树下的错误节点选择提示
    ''' </summary>
    Public Overrides Property 设计树下的错误节点选择提示 As String = "The error node selection hint under the design tree is as follows:"

    ''' <summary>
    ''' 装配下暂不支持多选切割清单
    ''' </summary>
    Public Overrides Property 装配下暂不支持多选切割清单 As String = "The assembly does not support the selection of multiple cut lists at this time."

    ''' <summary>
    ''' 项目统计使用要求
    ''' </summary>
    Public Overrides Property 项目统计使用要求 As String = "Project Statistics User Requirements"

    ''' <summary>
    ''' 与SW文件同名的文件无需添加
    ''' </summary>
    Public Overrides Property 与SW文件同名的文件无需添加 As String = "Files with the same name as SW files do not need to be added."

    ''' <summary>
    ''' 请勿重复添加相同附件
    ''' </summary>
    Public Overrides Property 请勿重复添加相同附件 As String = "Junk attachments should not be repeated."

    ''' <summary>
    ''' 附件表还未加入SW系统表
    ''' </summary>
    Public Overrides Property 附件表还未加入SW系统表 As String = "The attachment table has not yet been added to the SW system table."

    ''' <summary>
    ''' 请先做项目统计
    ''' </summary>
    Public Overrides Property 请先做项目统计 As String = "Please conduct project statistics first."

    ''' <summary>
    ''' 统计状态不可使用
    ''' </summary>
    Public Overrides Property 统计状态不可使用 As String = "The statistical status cannot be used."

    ''' <summary>
    ''' 属性名请勿包含冒号
    ''' </summary>
    Public Overrides Property 属性名请勿包含冒号 As String = "Attribute names should not contain colons."

    ''' <summary>
    ''' 仅支持此路径下的文件
    ''' </summary>
    Public Overrides Property 仅支持此路径下的文件 As String = "Only documents under this path are supported."

    ''' <summary>
    ''' 请检查是否有无后缀文件
    ''' </summary>
    Public Overrides Property 请检查是否有无后缀文件 As String = "Please check for any files without extensions."

    ''' <summary>
    ''' 同名工程图已更新
    ''' </summary>
    Public Overrides Property 同名工程图已更新 As String = "Engineering drawings with the same name have been updated."

    ''' <summary>
    ''' 路径批处理不支持添加数量
    ''' </summary>
    Public Overrides Property 路径批处理不支持添加数量 As String = "Path batch processing does not support adding quantity."

    ''' <summary>
    ''' 不支持TDOF2重命名
    ''' </summary>
    Public Overrides Property 不支持TDOF2重命名 As String = "Prodtools F2 rename is not supported."

    ''' <summary>
    ''' 属性管理器添加数量
    ''' </summary>
    Public Overrides Property 属性管理器添加数量 As String = "Attribute manager adds quantity."

    ''' <summary>
    ''' 打开失败
    ''' </summary>
    Public Overrides Property 打开失败 As String = "Open failed."

    ''' <summary>
    ''' 存在非TDOcnv标准格式
    ''' </summary>
    Public Overrides Property 存在非TDOcnv标准格式 As String = "The existence of a non-TDOcnv standard format."

    ''' <summary>
    ''' 存在文件区分避让
    ''' </summary>
    Public Overrides Property 存在文件区分避让 As String = "The existence of the separation and avoidance between files."

    ''' <summary>
    ''' 只读文件被跳过
    ''' </summary>
    Public Overrides Property 只读文件被跳过 As String = "The read-only files have been skipped."

    ''' <summary>
    ''' 部分文件无法获取缩略图
    ''' </summary>
    Public Overrides Property 部分文件无法获取缩略图 As String = "Some files cannot obtain thumbnails."

    ''' <summary>
    ''' 请检查该文件切割清单属性因无法通过表达式提取属性值
    ''' </summary>
    Public Overrides Property 请检查该文件切割清单属性因无法通过表达式提取属性值 As String = "Please check that the cutting list attributes of this file cannot extract attribute values through expressions."

    ''' <summary>
    ''' 无焊件可输出
    ''' </summary>
    Public Overrides Property 无焊件可输出 As String = "There are no weldments available for output."

    ''' <summary>
    ''' 不符合执行条件未执行
    ''' </summary>
    Public Overrides Property 不符合执行条件未执行 As String = "Not meeting the execution conditions, not executed."

    ''' <summary>
    ''' 请勿重复添加相同尺寸
    ''' </summary>
    Public Overrides Property 请勿重复添加相同尺寸 As String = "Do not repeat adding the same dimensions."

    ''' <summary>
    ''' 必须给参数尺寸命名
    ''' </summary>
    Public Overrides Property 必须给参数尺寸命名 As String = "You must name the parameter dimensions."

    ''' <summary>
    ''' 无代号不可入库
    ''' </summary>
    Public Overrides Property 无代号不可入库 As String = "No code cannot be entered into the warehouse."

    ''' <summary>
    ''' 勾选
    ''' </summary>
    Public Overrides Property 勾选 As String = "Select"

    ''' <summary>
    ''' 尺寸名
    ''' </summary>
    Public Overrides Property 尺寸名 As String = "dimension Name"

    ''' <summary>
    ''' 尺寸值
    ''' </summary>
    Public Overrides Property 尺寸值 As String = "dimension Value"

    ''' <summary>
    ''' 尺寸备注
    ''' </summary>
    Public Overrides Property 尺寸备注 As String = "dimension note"

    ''' <summary>
    ''' 主参
    ''' </summary>
    Public Overrides Property 主参 As String = "Main Parameter"

    ''' <summary>
    ''' 缩略图
    ''' </summary>
    Public Overrides Property 缩略图 As String = "Thumbnail"

    ''' <summary>
    ''' 图片路径
    ''' </summary>
    Public Overrides Property 图片路径 As String = "Image Path"

    ''' <summary>
    ''' 仅允许数字
    ''' </summary>
    Public Overrides Property 仅允许数字 As String = "Only numbers are allowed"

    ''' <summary>
    ''' 请检查邮件已输入的激活码长度不够
    ''' </summary>
    Public Overrides Property 请检查邮件已输入的激活码长度不够 As String = "Please check that the activation code entered in the email is not long enough."

    ''' <summary>
    ''' 配置文件保存成功请重启软件
    ''' </summary>
    Public Overrides Property 配置文件保存成功请重启软件 As String = "Configuration file saved successfully. Please restart the software!"

    ''' <summary>
    ''' 如对顶级装配运行请取消选中
    ''' </summary>
    Public Overrides Property 如对顶级装配运行请取消选中 As String = "If running the top-level assembly, please uncheck the box!"

    ''' <summary>
    ''' 应注意检查数量等属性
    ''' </summary>
    Public Overrides Property 应注意检查数量等属性 As String = "Attention should be paid to checking attributes such as quantity, etc."

    ''' <summary>
    ''' 代号属性将根据预设批量赋予
    ''' </summary>
    Public Overrides Property 代号属性将根据预设批量赋予 As String = "The attribute will be assigned according to the preset batch."

    ''' <summary>
    ''' Prod刷新警告
    ''' </summary>
    Public Overrides Property Prod刷新警告 As String = "Prod refresh warning"

    ''' <summary>
    ''' 请选择切割清单项目对应文件名
    ''' </summary>
    Public Overrides Property 请选择切割清单项目对应文件名 As String = "Please select the file name corresponding to the cutting list item."

    ''' <summary>
    ''' 切割清单项目名同名图纸不存在
    ''' </summary>
    Public Overrides Property 切割清单项目名同名图纸不存在 As String = "The cut-out project name and drawing do not exist."

    ''' <summary>
    ''' 切割清单项目名同名图纸不存在提示
    ''' </summary>
    Public Overrides Property 切割清单项目名同名图纸不存在提示 As String = "The drawing with the same name as the cut list item does not exist."

    ''' <summary>
    ''' 工程图不存在提示
    ''' </summary>
    Public Overrides Property 工程图不存在提示 As String = "Engineering drawing does not exist."

    ''' <summary>
    ''' 部件不存在提示
    ''' </summary>
    Public Overrides Property 部件不存在提示 As String = "Component does not exist."

    ''' <summary>
    ''' 单机激活许可导入失败提示
    ''' </summary>
    Public Overrides Property 单机激活许可导入失败提示 As String = "Single machine activation license import failure hint."

    ''' <summary>
    ''' 用户信息导入失败提示
    ''' </summary>
    Public Overrides Property 用户信息导入失败提示 As String = "Userinfo import failure prompt."

    ''' <summary>
    ''' 用户机器码ID导入失败提示
    ''' </summary>
    Public Overrides Property 用户机器码ID导入失败提示 As String = "User machine code ID import failure prompt."

    ''' <summary>
    ''' 许可证明文件内容行0
    ''' </summary>
    ''' <summary>
    ''' The numbered lines are separate properties rather than one list. A further line needs its
    ''' own Overridable member in Language_zh first, because an Overrides declaration cannot add a
    ''' member the base class lacks.
    ''' </summary>
    Public Overrides Property 许可证明文件内容行0 As String = "License certificate file content line 0."

    ''' <summary>
    ''' 许可证明文件内容行1
    ''' </summary>
    Public Overrides Property 许可证明文件内容行1 As String = "License proof file content line 1."

    ''' <summary>
    ''' 许可证明文件内容行2
    ''' </summary>
    Public Overrides Property 许可证明文件内容行2 As String = "License proof file content line 2."

    ''' <summary>
    ''' 机器码获取存在问题
    ''' </summary>
    Public Overrides Property 机器码获取存在问题 As String = "There was a problem obtaining the machine code."

    ''' <summary>
    ''' 统计表
    ''' </summary>
    Public Overrides Property 统计表 As String = "Statistics Table"

    ''' <summary>
    ''' 属性调整表
    ''' </summary>
    Public Overrides Property 属性调整表 As String = "Attribute adjustment table"

    ''' <summary>
    ''' 无切割清单可统计
    ''' </summary>
    Public Overrides Property 无切割清单可统计 As String = "No cutting list is available for statistics."

    ''' <summary>
    ''' 请先完成切割清单格式化
    ''' </summary>
    Public Overrides Property 请先完成切割清单格式化 As String = "Please complete the cutting list formatting first."

    ''' <summary>
    ''' 属性集群
    ''' </summary>
    Public Overrides Property 属性集群 As String = "Attribute Clustering"

    ''' <summary>
    ''' 正确的低版本部件引用使用提示
    ''' </summary>
    Public Overrides Property 正确的低版本部件引用使用提示 As String = "Prompt for correct use of low version component reference."

    ''' <summary>
    ''' 没有待修复黄色标记部件
    ''' </summary>
    Public Overrides Property 没有待修复黄色标记部件 As String = "There is no part with a yellow mark to be repaired."

    ''' <summary>
    ''' 备份部件将全部设置为只读知悉
    ''' </summary>
    Public Overrides Property 备份部件将全部设置为只读知悉 As String = "All backup components will be set as read-only for awareness."

    ''' <summary>
    ''' 应知悉当前设定为组队模式
    ''' </summary>
    Public Overrides Property 应知悉当前设定为组队模式 As String = "It should be noted that the current setting is in team mode."

    ''' <summary>
    ''' 发现Prod中存在上述旧版文件是否覆盖
    ''' </summary>
    Public Overrides Property 发现Prod中存在上述旧版文件是否覆盖 As String = "Discovered that the above old version files exist in Prod. Do you want to replace them?"

    ''' <summary>
    ''' 是否删除根目录输出文件
    ''' </summary>
    Public Overrides Property 是否删除根目录输出文件 As String = "Delete the root directory output file"

    ''' <summary>
    ''' 请仅使用本命令导出模板
    ''' </summary>
    Public Overrides Property 请仅使用本命令导出模板 As String = "Please use only this command to export the template"

    ''' <summary>
    ''' 选型加速Excel模板
    ''' </summary>
    Public Overrides Property 选型加速Excel模板 As String = "选型加速Excel模板"

    ''' <summary>
    ''' 紧固件Excel模板
    ''' </summary>
    Public Overrides Property 紧固件Excel模板 As String = "紧固件Excel模板"

    ''' <summary>
    ''' 输入有误请重新输入
    ''' </summary>
    Public Overrides Property 输入有误请重新输入 As String = "Input error, please re-enter"

    ''' <summary>
    ''' 请输入下单邮件地址
    ''' </summary>
    Public Overrides Property 请输入下单邮件地址 As String = "Please enter the order confirmation email address"

    ''' <summary>
    ''' 默认配置名
    ''' </summary>
    Public Overrides Property 默认配置名 As String = "Default Configuration Name"

    ''' <summary>
    ''' 文件区分
    ''' </summary>
    ''' <summary>
    ''' An auto-implemented override gets its own backing field. Reads and writes through any
    ''' reference to this object, including one typed as Language_zh, reach this field and not any
    ''' storage the base class keeps for the same name.
    ''' </summary>
    Public Overrides Property 文件区分 As String = "File Category"

    ''' <summary>
    ''' 版本
    ''' </summary>
    ''' <summary>
    ''' None of these properties has an initializer. One that is never assigned returns Nothing, so
    ''' a caller that joins or formats the text should be ready for that.
    ''' </summary>
    Public Overrides Property 版本 As String = "Version"

    ''' <summary>
    ''' 配置
    ''' </summary>
    ''' <summary>
    ''' Each name must match its Language_zh member exactly, and that member must be declared
    ''' Overridable. Renaming, removing or retyping one side alone stops the build.
    ''' </summary>
    Public Overrides Property 配置 As String = "Configuration"

    ''' <summary>
    ''' 表面积
    ''' </summary>
    Public Overrides Property 表面积 As String = "Surface area"

    ''' <summary>
    ''' 创建时间
    ''' </summary>
    Public Overrides Property 创建时间 As String = "creation time"

    ''' <summary>
    ''' 最终保存时间
    ''' </summary>
    Public Overrides Property 最终保存 As String = "Save Time"

    ''' <summary>
    ''' 设计者
    ''' </summary>
    Public Overrides Property 设计者 As String = "Designer"

    ''' <summary>
    ''' 制图者
    ''' </summary>
    Public Overrides Property 制图者 As String = "Cartographer"

    ''' <summary>
    ''' 公司
    ''' </summary>
    Public Overrides Property 公司 As String = "Company"

    ''' <summary>
    ''' 网站
    ''' </summary>
    Public Overrides Property 网站 As String = "Website"

    ''' <summary>
    ''' 素材
    ''' </summary>
    Public Overrides Property 素材 As String = "Material"

    ''' <summary>
    ''' 工艺
    ''' </summary>
    Public Overrides Property 工艺 As String = "Craftsmanship"

    ''' <summary>
    ''' 喷涂
    ''' </summary>
    Public Overrides Property 喷涂 As String = "spray coating"

    ''' <summary>
    ''' 设变幅度
    ''' </summary>
    Public Overrides Property 设变幅度 As String = "设变Amplitude"

    ''' <summary>
    ''' 项目名
    ''' </summary>
    Public Overrides Property 项目名 As String = "ProjectName"

    ''' <summary>
    ''' 物料号
    ''' </summary>
    Public Overrides Property 物料号 As String = "partNumber"

    ''' <summary>
    ''' 外购
    ''' </summary>
    Public Overrides Property 外购 As String = "Purchasing"

    ''' <summary>
    ''' 来源
    ''' </summary>
    Public Overrides Property 来源 As String = "Source"

    ''' <summary>
    ''' 购入价
    ''' </summary>
    Public Overrides Property 购入价 As String = "Purchase price"

    ''' <summary>
    ''' 型号
    ''' </summary>
    Public Overrides Property 型号 As String = "Model"

    ''' <summary>
    ''' 包装
    ''' </summary>
    Public Overrides Property 包装 As String = "Packaging"

    ''' <summary>
    ''' 部件分类
    ''' </summary>
    Public Overrides Property 部件分类 As String = "Part classification"

    ''' <summary>
    ''' 代号
    ''' </summary>
    Public Overrides Property 代号 As String = "code"

    ''' <summary>
    ''' 名称
    ''' </summary>
    Public Overrides Property 名称 As String = "name"

    ''' <summary>
    ''' 绘图日期
    ''' </summary>
    Public Overrides Property 绘图日期 As String = "Drawing date"

    ''' <summary>
    ''' 制式
    ''' </summary>
    Public Overrides Property 制式 As String = "System"

    ''' <summary>
    ''' 修订
    ''' </summary>
    Public Overrides Property 修订 As String = "revise"

    ''' <summary>
    ''' 公制
    ''' </summary>
    Public Overrides Property 公制 As String = "Metric"

    ''' <summary>
    ''' 密度
    ''' </summary>
    Public Overrides Property 密度 As String = "density"

    ''' <summary>
    ''' 体积
    ''' </summary>
    Public Overrides Property 体积 As String = "volume"

    ''' <summary>
    ''' 文件名
    ''' </summary>
    Public Overrides Property 文件名 As String = "file name"

    ''' <summary>
    ''' 文件夹名
    ''' </summary>
    Public Overrides Property 文件夹名 As String = "folder name"

    ''' <summary>
    ''' 数量
    ''' </summary>
    Public Overrides Property 数量 As String = "amount"

    ''' <summary>
    ''' 评估值_更名用
    ''' </summary>
    ''' <summary>
    ''' Names that mix in underscores or Latin letters, such as this one and Cost总成本, are
    ''' identifiers as they stand. They must keep that exact spelling to stay overrides.
    ''' </summary>
    Public Overrides Property 评估值_更名用 As String = "evaluation"

    ''' <summary>
    ''' 文件名的中文字符_添加用
    ''' </summary>
    Public Overrides Property 文件名的中文字符_添加用 As String = "File name Chinese characters (for addition)"

    ''' <summary>
    ''' 切割清单项目名
    ''' </summary>
    Public Overrides Property 切割清单项目名 As String = "Cut-out List Item Name"

    ''' <summary>
    ''' 请选择有效行后重新执行
    ''' </summary>
    Public Overrides Property 请选择有效行后重新执行 As String = "Please select a valid row and then rerun."

    ''' <summary>
    ''' 系统属性不可删除
    ''' </summary>
    Public Overrides Property 系统属性不可删除 As String = "System properties cannot be deleted."

    ''' <summary>
    ''' 边界框长度
    ''' </summary>
    Public Overrides Property 边界框长度 As String = "Bounding box length"

    ''' <summary>
    ''' 边界框宽度
    ''' </summary>
    Public Overrides Property 边界框宽度 As String = "Bounding box width"

    ''' <summary>
    ''' 钣金厚度
    ''' </summary>
    Public Overrides Property 钣金厚度 As String = "Sheet metal thickness"

    ''' <summary>
    ''' 边界框区域
    ''' </summary>
    Public Overrides Property 边界框区域 As String = "Bounding box area"

    ''' <summary>
    ''' 边界框区域空白
    ''' </summary>
    Public Overrides Property 边界框区域空白 As String = "bounding box area blank"

    ''' <summary>
    ''' 切割长度外部
    ''' </summary>
    Public Overrides Property 切割长度外部 As String = "outer outline length"

    ''' <summary>
    ''' 切割长度内部
    ''' </summary>
    Public Overrides Property 切割长度内部 As String = "inner outline length"

    ''' <summary>
    ''' 切除
    ''' </summary>
    Public Overrides Property 切除 As String = "Cut Off"

    ''' <summary>
    ''' 折弯
    ''' </summary>
    Public Overrides Property 折弯 As String = "Bend"

    ''' <summary>
    ''' 折弯系数
    ''' </summary>
    Public Overrides Property 折弯系数 As String = "Bend factor"

    ''' <summary>
    ''' 材料
    ''' </summary>
    Public Overrides Property 材料 As String = "Material"

    ''' <summary>
    ''' 质量
    ''' </summary>
    Public Overrides Property 质量 As String = "mass"

    ''' <summary>
    ''' 长度
    ''' </summary>
    Public Overrides Property 长度 As String = "Length"

    ''' <summary>
    ''' 总质量
    ''' </summary>
    Public Overrides Property 总质量 As String = "total mass"

    ''' <summary>
    ''' 小计质量
    ''' </summary>
    Public Overrides Property 小计质量 As String = "小计质量"

    ''' <summary>
    ''' 小计长度
    ''' </summary>
    Public Overrides Property 小计长度 As String = "小计长度"

    ''' <summary>
    ''' 总长
    ''' </summary>
    Public Overrides Property 总长 As String = "total length"

    ''' <summary>
    ''' 同项目名
    ''' </summary>
    Public Overrides Property 同项目名 As String = "item name is the same as the filename"

    ''' <summary>
    ''' 切割清单项目对应文件名
    ''' </summary>
    Public Overrides Property 切割清单项目对应文件名 As String = "Cut-out List File Name"

    ''' <summary>
    ''' 零件数量
    ''' </summary>
    Public Overrides Property 零件数量 As String = "Part Quantity"

    ''' <summary>
    ''' 同名切割清单项目总数
    ''' </summary>
    Public Overrides Property 同名切割清单项目总数 As String = "Name of Cut Items in the Same List"

    ''' <summary>
    ''' 说明
    ''' </summary>
    Public Overrides Property 说明 As String = "Instructions"

    ''' <summary>
    ''' 折弯半径
    ''' </summary>
    Public Overrides Property 折弯半径 As String = "bend radius"

    ''' <summary>
    ''' 表面处理
    ''' </summary>
    Public Overrides Property 表面处理 As String = "surface treatment"

    ''' <summary>
    ''' Cost总成本
    ''' </summary>
    ''' <summary>
    ''' Although the name begins with Latin letters, this is still an override of the base member of
    ''' the same spelling and follows the same rules as the rest.
    ''' </summary>
    Public Overrides Property Cost总成本 As String = "Cost総コスト"

    ''' <summary>
    ''' 切割清单注解
    ''' </summary>
    Public Overrides Property 切割清单注解 As String = "Cut-out List annotation"

    ''' <summary>
    ''' 材质未指定
    ''' </summary>
    Public Overrides Property 材质未指定 As String = "Material not specified"

    ''' <summary>
    ''' 按加工
    ''' </summary>
    Public Overrides Property 按加工 As String = "processing estimate"

    ''' <summary>
    ''' 按焊接
    ''' </summary>
    Public Overrides Property 按焊接 As String = "Welding Estimate"

    ''' <summary>
    ''' 成本
    ''' </summary>
    Public Overrides Property 成本 As String = "Cost"

    ''' <summary>
    ''' 焊件数量
    ''' </summary>
    Public Overrides Property 焊件数量 As String = "Weldment Quantity"

    ''' <summary>
    ''' 下料长
    ''' </summary>
    Public Overrides Property 下料长 As String = "Blank length"

    ''' <summary>
    ''' 下料宽
    ''' </summary>
    Public Overrides Property 下料宽 As String = "Blank width"

    ''' <summary>
    ''' 钣金厚
    ''' </summary>
    Public Overrides Property 钣金厚 As String = "Sheet metal thickness"

    ''' <summary>
    ''' 下料面积
    ''' </summary>
    Public Overrides Property 下料面积 As String = "Blank area"

    ''' <summary>
    ''' 实面积
    ''' </summary>
    Public Overrides Property 实面积 As String = "actual area"

    ''' <summary>
    ''' 外切长
    ''' </summary>
    Public Overrides Property 外切长 As String = "Outer cut length"

    ''' <summary>
    ''' 内切长
    ''' </summary>
    Public Overrides Property 内切长 As String = "Inner cut length"

    ''' <summary>
    ''' 内切数
    ''' </summary>
    Public Overrides Property 内切数 As String = "Number of inner cut"

    ''' <summary>
    ''' 折弯数
    ''' </summary>
    Public Overrides Property 折弯数 As String = "折弯数"

    ''' <summary>
    ''' 当前文件为装配类型提示
    ''' </summary>
    Public Overrides Property 当前文件为装配类型提示 As String = "The current file is for assembly type hints."

    ''' <summary>
    ''' 当前文件为零件类型提示
    ''' </summary>
    Public Overrides Property 当前文件为零件类型提示 As String = "The current file is a hint for the part type."

    ''' <summary>
    ''' 仅支持装配与零件
    ''' </summary>
    Public Overrides Property 仅支持装配与零件 As String = "Only supports assembly and parts."

    ''' <summary>
    ''' 仅支持零件与工程图
    ''' </summary>
    Public Overrides Property 仅支持零件与工程图 As String = "Supports only parts and engineering graphics."

    ''' <summary>
    ''' 仅支持装配与工程图
    ''' </summary>
    Public Overrides Property 仅支持装配与工程图 As String = "Only supports assembly and engineering graphics."

    ''' <summary>
    ''' 仅支持装配
    ''' </summary>
    Public Overrides Property 仅支持装配 As String = "Only support assembly."

    ''' <summary>
    ''' 仅支持工程图
    ''' </summary>
    Public Overrides Property 仅支持工程图 As String = "Only supports engineering graphics."

    ''' <summary>
    ''' 仅支持TDO创建三视图多实体输出的工程图中的实体图纸
    ''' </summary>
    Public Overrides Property 仅支持TDO创建三视图多实体输出的工程图中的实体图纸 As String = "Only supports entity drawings in engineering drawings created by TDO using the Create Three-View Multi-Entity Output function."

    ''' <summary>
    ''' 仅支持零件
    ''' </summary>
    Public Overrides Property 仅支持零件 As String = "Only available in parts."

    ''' <summary>
    ''' 该路径不存在
    ''' </summary>
    Public Overrides Property 该路径不存在 As String = "This path does not exist."

    ''' <summary>
    ''' 属性名
    ''' </summary>
    Public Overrides Property 属性名 As String = "Attribute Name"

    ''' <summary>
    ''' 新名称
    ''' </summary>
    Public Overrides Property 新名称 As String = "New Name"

    ''' <summary>
    ''' 属性值
    ''' </summary>
    Public Overrides Property 属性值 As String = "Attribute Value"

    ''' <summary>
    ''' 请输入属性名
    ''' </summary>
    Public Overrides Property 请输入属性名 As String = "Please enter the attribute name."

    ''' <summary>
    ''' 属性名与新名均须输入
    ''' </summary>
    Public Overrides Property 属性名与新名均须输入 As String = "Both the old and new names of the attribute must be entered."

    ''' <summary>
    ''' SW2015及以后版本才有Treehouse
    ''' </summary>
    Public Overrides Property SW2015及以后版本才有Treehouse As String = "Treehouse is available in SolidWorks 2015 and later versions."

    ''' <summary>
    ''' SWTDO不支持SW2016以下版本
    ''' </summary>
    Public Overrides Property SWTDO不支持SW2016以下版本 As String = "SWTDO does not support versions below SW2016."

    ''' <summary>
    ''' 路径必选
    ''' </summary>
    Public Overrides Property 路径必选 As String = "Path must be selected."

    ''' <summary>
    ''' 是否包含下级路径为必选
    ''' </summary>
    Public Overrides Property 是否包含下级路径为必选 As String = "Is it necessary to include a subordinate path?"

    ''' <summary>
    ''' 请选择导出类型
    ''' </summary>
    Public Overrides Property 请选择导出类型 As String = "Please select the export type."

    ''' <summary>
    ''' 工作区部件序号项目序号已锁定
    ''' </summary>
    Public Overrides Property 工作区部件序号项目序号已锁定 As String = "The sequence numbers of parts and the sequence numbers of projects in the working area are locked."

    ''' <summary>
    ''' 未锁定请使用系统初始化
    ''' </summary>
    Public Overrides Property 未锁定请使用系统初始化 As String = "Not locked, please use system initialization."

    ''' <summary>
    ''' 请使用智能更名或取号系统更名
    ''' </summary>
    Public Overrides Property 请使用智能更名或取号系统更名 As String = "Please use Smart Rename or Number System Rename."

    ''' <summary>
    ''' 格式合法
    ''' </summary>
    Public Overrides Property 格式合法 As String = "Legal format"

    ''' <summary>
    ''' 请选择待编辑的项目打包或另存
    ''' </summary>
    Public Overrides Property 请选择待编辑的项目打包或另存 As String = "Please select the project to be edited, and then pack or save it."

    ''' <summary>
    ''' 当前项目路径是
    ''' </summary>
    Public Overrides Property 当前项目路径是 As String = "The current project path is."

    ''' <summary>
    ''' 点此可将部件打包至
    ''' </summary>
    Public Overrides Property 点此可将部件打包至 As String = "Click here to package the part."

    ''' <summary>
    ''' SWTDO
    ''' </summary>
    ''' <summary>
    ''' Several of these names begin with digits or Latin letters followed by Chinese. That is legal
    ''' in a Visual Basic identifier, as long as the first character is not a digit.
    ''' </summary>
    Public Overrides Property SWTDO As String = "SWTDO"

    ''' <summary>
    ''' 初始化步骤
    ''' </summary>
    Public Overrides Property 初始化步骤 As String = "Initialization step"

    ''' <summary>
    ''' 模板文件有缺失
    ''' </summary>
    Public Overrides Property 模板文件有缺失 As String = "The template file is missing."

    ''' <summary>
    ''' 请检查以下文件是否丢失
    ''' </summary>
    Public Overrides Property 请检查以下文件是否丢失 As String = "Please check if the following files are missing."

    ''' <summary>
    ''' 模板文件完整
    ''' </summary>
    Public Overrides Property 模板文件完整 As String = "The template file is complete."

    ''' <summary>
    ''' 检测数据库
    ''' </summary>
    Public Overrides Property 检测数据库 As String = "Check database"

    ''' <summary>
    ''' 修复完成
    ''' </summary>
    Public Overrides Property 修复完成 As String = "Fix completed"

    ''' <summary>
    ''' 提示已处于工作区
    ''' </summary>
    Public Overrides Property 提示已处于工作区 As String = "It is already in the workspace."

    ''' <summary>
    ''' 检测数据库提示
    ''' </summary>
    Public Overrides Property 检测数据库提示 As String = "Checking database prompt."

    ''' <summary>
    ''' 该部件为虚拟部件
    ''' </summary>
    Public Overrides Property 件虚拟部件不受支持 As String = "Virtual components do not support------"

    ''' <summary>
    ''' 该部件为轻量化部件
    ''' </summary>
    Public Overrides Property 件压缩或轻量化部件不受支持 As String = "Compressed or lightweight components do not support------"

    ''' <summary>
    ''' 该部件为toolbox部件
    ''' </summary>
    Public Overrides Property 件Toolbox不受支持 As String = "Toolbox components do not support------"

    ''' <summary>
    ''' 该要素为非sw格式
    ''' </summary>
    Public Overrides Property 件非sw文件不受支持 As String = "Non-SolidWorks file format does not support------"

    ''' <summary>
    ''' 等轴测
    ''' </summary>
    Public Overrides Property 星等轴测 As String = "Isometric"

    ''' <summary>
    ''' 前视
    ''' </summary>
    Public Overrides Property 星前视 As String = "Front view"

    ''' <summary>
    ''' 清单关键字务必请添加
    ''' </summary>
    Public Overrides Property 清单关键字务必请添加 As String = "List keywords are required and must be added."

    ''' <summary>
    ''' 要求代号属性唯一
    ''' </summary>
    Public Overrides Property 要求代号属性唯一 As String = "The code attributes are required to be unique."

    ''' <summary>
    ''' 要求文件名具有代号
    ''' </summary>
    Public Overrides Property 要求文件名具有代号 As String = "The file name is required to have a code."

    ''' <summary>
    ''' 要求部件要在工作区
    ''' </summary>
    Public Overrides Property 要求部件要在工作区 As String = ",the component must be in the working area."

    ''' <summary>
    ''' 更新了
    ''' </summary>
    Public Overrides Property 更新了 As String = "Updated"

    ''' <summary>
    ''' 条Prod生产清单数据
    ''' </summary>
    Public Overrides Property 条Prod生产清单数据 As String = "Prod production list data"

    ''' <summary>
    ''' 条Part部件数据
    ''' </summary>
    Public Overrides Property 条Part部件数据 As String = "Part component data"

    ''' <summary>
    ''' 提示没有项目目录没有Prod
    ''' </summary>
    Public Overrides Property 提示没有项目目录没有Prod As String = "It is hinted that there is no project directory and no Prod."

    ''' <summary>
    ''' 仅支持指定的SW类型文件
    ''' </summary>
    Public Overrides Property SW类型文件不可添加 As String = "Only specified SW type files are allowed."

    ''' <summary>
    ''' 代号不可为空
    ''' </summary>
    Public Overrides Property 代号不可为空 As String = "The code cannot be empty."

    ''' <summary>
    ''' 部件标签
    ''' </summary>
    Public Overrides Property 部件标签 As String = "Part Tag"

    ''' <summary>
    ''' 请输入标签名称
    ''' </summary>
    Public Overrides Property 请输入标签名称 As String = "Please enter the label name."

    ''' <summary>
    ''' 标签已存在
    ''' </summary>
    Public Overrides Property 标签已存在 As String = "The tag already exists."

    ''' <summary>
    ''' 标签未输入或不存在
    ''' </summary>
    Public Overrides Property 标签未输入或不存在 As String = "The tag was not entered or does not exist."

    ''' <summary>
    ''' 请输入变更说明
    ''' </summary>
    Public Overrides Property 请输入变更说明 As String = "Please enter a change description."

    ''' <summary>
    ''' 不可使用以下符号
    ''' </summary>
    Public Overrides Property 不可使用以下符号 As String = "The following symbols cannot be used."

    ''' <summary>
    ''' 请添加文件再执行
    ''' </summary>
    Public Overrides Property 请添加文件再执行 As String = "Please add the file and then execute."

    ''' <summary>
    ''' 请选择执行命令
    ''' </summary>
    Public Overrides Property 请选择执行命令 As String = "Please select the execution command."

    ''' <summary>
    ''' 请选择路径
    ''' </summary>
    ''' <summary>
    ''' Each property here overrides the one declared in Language_zh, so code that holds a
    ''' Language_zh reference reads these English members whenever the object is a Language_en.
    ''' Every getter and setter only reads or writes its own underscore-prefixed field. The setter
    ''' keeps the value exactly as given, with no trimming, no format check and no test for Nothing
    ''' or an empty string. Whatever was last assigned is what the getter returns, so a language
    ''' switch at run time only has to assign new text.
    ''' </summary>
    Public Overrides Property 请选择路径 As String
        Get
            Return _请选择路径
        End Get
        Set(value As String)
            _请选择路径 = value
        End Set
    End Property
    Private _请选择路径 As String = "please select the path."

    ''' <summary>
    ''' 不支持该方法
    ''' </summary>
    ''' <summary>
    ''' Like every member in this class, this has no fallback. If Nothing is assigned, Nothing is
    ''' what callers get back, and any code that concatenates or measures the text must cope with
    ''' that.
    ''' </summary>
    Public Overrides Property 不支持该方法 As String
        Get
            Return _不支持该方法
        End Get
        Set(value As String)
            _不支持该方法 = value
        End Set
    End Property
    Private _不支持该方法 As String = "This method is not supported."

    ''' <summary>
    ''' 请输入名称
    ''' </summary>
    Public Overrides Property 请输入名称 As String
        Get
            Return _请输入名称
        End Get
        Set(value As String)
            _请输入名称 = value
        End Set
    End Property
    Private _请输入名称 As String = "Please enter your name and save."

    ''' <summary>
    ''' 请先选择工具
    ''' </summary>
    Public Overrides Property 请先选择工具 As String
        Get
            Return _请先选择工具
        End Get
        Set(value As String)
            _请先选择工具 = value
        End Set
    End Property
    Private _请先选择工具 As String = "Please select the tool first."

    ''' <summary>
    ''' 请检查工具路径是否存在
    ''' </summary>
    Public Overrides Property 请检查工具路径是否存在 As String
        Get
            Return _请检查工具路径是否存在
        End Get
        Set(value As String)
            _请检查工具路径是否存在 = value
        End Set
    End Property
    Private _请检查工具路径是否存在 As String = "Please check if the tool path exists."

    ''' <summary>
    ''' 应用对象必须
    ''' </summary>
    ''' <summary>
    ''' The getter returns this text unchanged. Any words that complete the message have to be
    ''' joined on by the caller.
    ''' </summary>
    Public Overrides Property 应用对象必须 As String
        Get
            Return _应用对象必须
        End Get
        Set(value As String)
            _应用对象必须 = value
        End Set
    End Property
    Private _应用对象必须 As String = "The application object is required."

    ''' <summary>
    ''' 请选择类型
    ''' </summary>
    Public Overrides Property 请选择类型 As String
        Get
            Return _请选择类型
        End Get
        Set(value As String)
            _请选择类型 = value
        End Set
    End Property
    Private _请选择类型 As String = "请选择类型"

    ''' <summary>
    ''' 仅记录不上传
    ''' </summary>
    Public Overrides Property 仅记录不上传 As String
        Get
            Return _仅记录不上传
        End Get
        Set(value As String)
            _仅记录不上传 = value
        End Set
    End Property
    Private _仅记录不上传 As String = "Only records, not uploads."

    ''' <summary>
    ''' 文件已复制到
    ''' </summary>
    Public Overrides Property 文件已复制到 As String
        Get
            Return _文件已复制到
        End Get
        Set(value As String)
            _文件已复制到 = value
        End Set
    End Property
    Private _文件已复制到 As String = "The file has been copied to the clipboard"

    ''' <summary>
    ''' 可路径批处理的宏命令
    ''' </summary>
    Public Overrides Property 可路径批处理的宏命令 As String
        Get
            Return _可路径批处理的宏命令
        End Get
        Set(value As String)
            _可路径批处理的宏命令 = value
        End Set
    End Property
    Private _可路径批处理的宏命令 As String = "Macros can be used for path batch processing."

    ''' <summary>
    ''' 不可路径批处理的宏
    ''' </summary>
    Public Overrides Property 不可路径批处理的宏 As String
        Get
            Return _不可路径批处理的宏
        End Get
        Set(value As String)
            _不可路径批处理的宏 = value
        End Set
    End Property
    Private _不可路径批处理的宏 As String = "Macros cannot be used for path batch processing."

    ''' <summary>
    ''' 指定宏文件不存在
    ''' </summary>
    Public Overrides Property 指定宏文件不存在 As String
        Get
            Return _指定宏文件不存在
        End Get
        Set(value As String)
            _指定宏文件不存在 = value
        End Set
    End Property
    Private _指定宏文件不存在 As String = "The specified macro file does not exist."

    ''' <summary>
    ''' 宏运行说明行1
    ''' </summary>
    ''' <summary>
    ''' The five macro description lines are separate properties. Replacing one leaves the other
    ''' four as they were, so a full language switch must set all five.
    ''' </summary>
    Public Overrides Property 宏运行说明行1 As String
        Get
            Return _宏运行说明行1
        End Get
        Set(value As String)
            _宏运行说明行1 = value
        End Set
    End Property
    Private _宏运行说明行1 As String = "Please complete the specified entry in the drawing macro."

    ''' <summary>
    ''' 宏运行说明行2
    ''' </summary>
    Public Overrides Property 宏运行说明行2 As String
        Get
            Return _宏运行说明行2
        End Get
        Set(value As String)
            _宏运行说明行2 = value
        End Set
    End Property
    Private _宏运行说明行2 As String = "Please ensure that the saved position is still within the scope of the working area of the study document, otherwise the macro may reassign the benchmark absolute position and cannot ensure that the relative position is correct."

    ''' <summary>
    ''' 宏运行说明行3
    ''' </summary>
    Public Overrides Property 宏运行说明行3 As String
        Get
            Return _宏运行说明行3
        End Get
        Set(value As String)
            _宏运行说明行3 = value
        End Set
    End Property
    Private _宏运行说明行3 As String = "It is recommended that you filter the rules for renaming in this macro based on specialized processes."

    ''' <summary>
    ''' 宏运行说明行4
    ''' </summary>
    Public Overrides Property 宏运行说明行4 As String
        Get
            Return _宏运行说明行4
        End Get
        Set(value As String)
            _宏运行说明行4 = value
        End Set
    End Property
    Private _宏运行说明行4 As String = "Before execution, it is strongly recommended to quit SW in order to avoid unknown parameter effects and trouble. DON'T USE HISTORUICAL RESOURCES!"

    ''' <summary>
    ''' 宏运行说明行5
    ''' </summary>
    Public Overrides Property 宏运行说明行5 As String
        Get
            Return _宏运行说明行5
        End Get
        Set(value As String)
            _宏运行说明行5 = value
        End Set
    End Property
    Private _宏运行说明行5 As String = "It is recommended to rebuild the part before saving."

    ''' <summary>
    ''' 本程序无反病毒防护功能
    ''' </summary>
    ''' <summary>
    ''' The getter hands back the same text for this notice and for the warning below it. Pairing
    ''' the notice with a title is left to the caller.
    ''' </summary>
    Public Overrides Property 本程序无反病毒防护功能 As String
        Get
            Return _本程序无反病毒防护功能
        End Get
        Set(value As String)
            _本程序无反病毒防护功能 = value
        End Set
    End Property
    Private _本程序无反病毒防护功能 As String = "This program has no anti-virus protection function."

    ''' <summary>
    ''' 警告
    ''' </summary>
    Public Overrides Property 警告 As String
        Get
            Return _警告
        End Get
        Set(value As String)
            _警告 = value
        End Set
    End Property
    Private _警告 As String = "Warning------"

    ''' <summary>
    ''' 请在SW中完成文件部署
    ''' </summary>
    Public Overrides Property 请在SW中完成文件部署 As String
        Get
            Return _请在SW中完成文件部署
        End Get
        Set(value As String)
            _请在SW中完成文件部署 = value
        End Set
    End Property
    Private _请在SW中完成文件部署 As String = "Please deploy the file in SW."

    ''' <summary>
    ''' 执行路径不存在
    ''' </summary>
    Public Overrides Property 执行路径不存在 As String
        Get
            Return _执行路径不存在
        End Get
        Set(value As String)
            _执行路径不存在 = value
        End Set
    End Property
    Private _执行路径不存在 As String = "Execution path does not exist."

    ''' <summary>
    ''' 路径批处理完成
    ''' </summary>
    Public Overrides Property 路径批处理完成 As String
        Get
            Return _路径批处理完成
        End Get
        Set(value As String)
            _路径批处理完成 = value
        End Set
    End Property
    Private _路径批处理完成 As String = "Path batch processing complete."

    ''' <summary>
    ''' 零件图
    ''' </summary>
    ''' <summary>
    ''' These members supply the category names that the interface shows. The getters return display
    ''' text only, so if a caller compares them against stored values, switching languages changes
    ''' what such a comparison matches.
    ''' </summary>
    Public Overrides Property 零件图 As String
        Get
            Return _零件图
        End Get
        Set(value As String)
            _零件图 = value
        End Set
    End Property
    Private _零件图 As String = "Part Drawing"

    ''' <summary>
    ''' 装配图
    ''' </summary>
    Public Overrides Property 装配图 As String
        Get
            Return _装配图
        End Get
        Set(value As String)
            _装配图 = value
        End Set
    End Property
    Private _装配图 As String = "Assembly Drawing"

    ''' <summary>
    ''' 工程图
    ''' </summary>
    Public Overrides Property 工程图 As String
        Get
            Return _工程图
        End Get
        Set(value As String)
            _工程图 = value
        End Set
    End Property
    Private _工程图 As String = "Engineering Drawing"

    ''' <summary>
    ''' 零件和装配
    ''' </summary>
    Public Overrides Property 零件和装配 As String
        Get
            Return _零件和装配
        End Get
        Set(value As String)
            _零件和装配 = value
        End Set
    End Property
    Private _零件和装配 As String = "Components and assembly"

    ''' <summary>
    ''' 请先输入网址名称
    ''' </summary>
    Public Overrides Property 请先输入网址名称 As String
        Get
            Return _请先输入网址名称
        End Get
        Set(value As String)
            _请先输入网址名称 = value
        End Set
    End Property
    Private _请先输入网址名称 As String = "Please enter the website name first."

    ''' <summary>
    ''' 请输入网址如
    ''' </summary>
    Public Overrides Property 请输入网址如 As String
        Get
            Return _请输入网址如
        End Get
        Set(value As String)
            _请输入网址如 = value
        End Set
    End Property
    Private _请输入网址如 As String = "Please enter the URL."

    ''' <summary>
    ''' 关键字务必请输入
    ''' </summary>
    Public Overrides Property 关键字务必请输入 As String
        Get
            Return _关键字务必请输入
        End Get
        Set(value As String)
            _关键字务必请输入 = value
        End Set
    End Property
    Private _关键字务必请输入 As String = "Please enter the keyword."

    ''' <summary>
    ''' 未找到该文件或记录
    ''' </summary>
    Public Overrides Property 未找到该文件或记录 As String
        Get
            Return _未找到该文件或记录
        End Get
        Set(value As String)
            _未找到该文件或记录 = value
        End Set
    End Property
    Private _未找到该文件或记录 As String = "The file or record was not found."

    ''' <summary>
    ''' Prod系统的文件导出工具要求文件夹提示
    ''' </summary>
    ''' <summary>
    ''' Because this member overrides a base member, the property name keeps its mixed Latin and
    ''' Chinese spelling. Renaming it here alone would break the override.
    ''' </summary>
    Public Overrides Property Prod系统的文件导出工具要求文件夹提示 As String
        Get
            Return _Prod系统的文件导出工具要求文件夹提示
        End Get
        Set(value As String)
            _Prod系统的文件导出工具要求文件夹提示 = value
        End Set
    End Property
    Private _Prod系统的文件导出工具要求文件夹提示 As String = "The file export tool requires folder prompts in the ProdTools system."

    ''' <summary>
    ''' 请选择孔面
    ''' </summary>
    Public Overrides Property 请选择孔面 As String
        Get
            Return _请选择孔面
        End Get
        Set(value As String)
            _请选择孔面 = value
        End Set
    End Property
    Private _请选择孔面 As String = "Please select the hole surface."

    ''' <summary>
    ''' 请先启动SW
    ''' </summary>
    Public Overrides Property 请先启动SW As String
        Get
            Return _请先启动SW
        End Get
        Set(value As String)
            _请先启动SW = value
        End Set
    End Property
    Private _请先启动SW As String = "Please start SW first."

    ''' <summary>
    ''' 请先启动SW并打开零件或装配
    ''' </summary>
    Public Overrides Property 请先启动SW并打开零件或装配 As String
        Get
            Return _请先启动SW并打开零件或装配
        End Get
        Set(value As String)
            _请先启动SW并打开零件或装配 = value
        End Set
    End Property
    Private _请先启动SW并打开零件或装配 As String = "Please start SW first and open the parts or assembly."

    ''' <summary>
    ''' SW仅支持装配另存装配
    ''' </summary>
    Public Overrides Property SW仅支持装配另存装配 As String
        Get
            Return _SW仅支持装配另存装配
        End Get
        Set(value As String)
            _SW仅支持装配另存装配 = value
        End Set
    End Property
    Private _SW仅支持装配另存装配 As String = "SW only supports assembly to save as assembly."

    ''' <summary>
    ''' 本命令仅支持零件或装配另存
    ''' </summary>
    Public Overrides Property 本命令仅支持零件或装配另存 As String
        Get
            Return _本命令仅支持零件或装配另存
        End Get
        Set(value As String)
            _本命令仅支持零件或装配另存 = value
        End Set
    End Property
    Private _本命令仅支持零件或装配另存 As String = "This command only supports part or assembly to save as."

    ''' <summary>
    ''' 升版仅添加版本属性其他属性将保持原值
    ''' </summary>
    ''' <summary>
    ''' This setter stores the new text at once. Nothing in this class ties it to the two related
    ''' version-upgrade messages that follow.
    ''' </summary>
    Public Overrides Property 升版仅添加版本属性其他属性将保持原值 As String
        Get
            Return _升版仅添加版本属性其他属性将保持原值
        End Get
        Set(value As String)
            _升版仅添加版本属性其他属性将保持原值 = value
        End Set
    End Property
    Private _升版仅添加版本属性其他属性将保持原值 As String = "Only the version attribute is added for the upgraded version, other attributes will remain unchanged."

    ''' <summary>
    ''' 仅标准格式文件支持升版更名
    ''' </summary>
    Public Overrides Property 仅标准格式文件支持升版更名 As String
        Get
            Return _仅标准格式文件支持升版更名
        End Get
        Set(value As String)
            _仅标准格式文件支持升版更名 = value
        End Set
    End Property
    Private _仅标准格式文件支持升版更名 As String = "Only standard format files support version upgrade and name change."

    ''' <summary>
    ''' 升版不可能不升级文件名请检查是否属于标准格式文件
    ''' </summary>
    Public Overrides Property 升级版本文件名将不被修改应知悉 As String
        Get
            Return _升级版本文件名将不被修改应知悉
        End Get
        Set(value As String)
            _升级版本文件名将不被修改应知悉 = value
        End Set
    End Property
    Private _升级版本文件名将不被修改应知悉 As String = "It is impossible to upgrade without changing the filename. Please check if it belongs to a standard format file."

    ''' <summary>
    ''' 请输入文件名
    ''' </summary>
    Public Overrides Property 请输入文件名 As String
        Get
            Return _请输入文件名
        End Get
        Set(value As String)
            _请输入文件名 = value
        End Set
    End Property
    Private _请输入文件名 As String = "Please enter a file name."

    ''' <summary>
    ''' 仅支持单选
    ''' </summary>
    Public Overrides Property 仅支持单选 As String
        Get
            Return _仅支持单选
        End Get
        Set(value As String)
            _仅支持单选 = value
        End Set
    End Property
    Private _仅支持单选 As String = "Only single selection is supported."

    ''' <summary>
    ''' 是要对当前装配运行吗
    ''' </summary>
    Public Overrides Property 是要对当前装配运行吗 As String
        Get
            Return _是要对当前装配运行吗
        End Get
        Set(value As String)
            _是要对当前装配运行吗 = value
        End Set
    End Property
    Private _是要对当前装配运行吗 As String = "Do you want to run this command for the current assembly?"

    ''' <summary>
    ''' 文件区分的输入要求
    ''' </summary>
    Public Overrides Property 文件区分的输入要求 As String
        Get
            Return _文件区分的输入要求
        End Get
        Set(value As String)
            _文件区分的输入要求 = value
        End Set
    End Property
    Private _文件区分的输入要求 As String = "File distinguishes input requirements."

    ''' <summary>
    ''' 成品
    ''' </summary>
    ''' <summary>
    ''' This run of category names repeats the rule above: each setter swaps one label only, and the
    ''' getters never translate or look anything up.
    ''' </summary>
    Public Overrides Property 成品 As String
        Get
            Return _成品
        End Get
        Set(value As String)
            _成品 = value
        End Set
    End Property
    Private _成品 As String = "Products"

    ''' <summary>
    ''' 组件
    ''' </summary>
    Public Overrides Property 组件 As String
        Get
            Return _组件
        End Get
        Set(value As String)
            _组件 = value
        End Set
    End Property
    Private _组件 As String = "Assembly"

    ''' <summary>
    ''' 采购
    ''' </summary>
    Public Overrides Property 采购 As String
        Get
            Return _采购
        End Get
        Set(value As String)
            _采购 = value
        End Set
    End Property
    Private _采购 As String = "Purchase"

    ''' <summary>
    ''' 钣金
    ''' </summary>
    Public Overrides Property 钣金 As String
        Get
            Return _钣金
        End Get
        Set(value As String)
            _钣金 = value
        End Set
    End Property
    Private _钣金 As String = "Sheet metal"

    ''' <summary>
    ''' 加工
    ''' </summary>
    Public Overrides Property 加工 As String
        Get
            Return _加工
        End Get
        Set(value As String)
            _加工 = value
        End Set
    End Property
    Private _加工 As String = "Processing"

    ''' <summary>
    ''' 焊接
    ''' </summary>
    Public Overrides Property 焊接 As String
        Get
            Return _焊接
        End Get
        Set(value As String)
            _焊接 = value
        End Set
    End Property
    Private _焊接 As String = "Welding"

    ''' <summary>
    ''' 注塑
    ''' </summary>
    Public Overrides Property 注塑 As String
        Get
            Return _注塑
        End Get
        Set(value As String)
            _注塑 = value
        End Set
    End Property
    Private _注塑 As String = "Injection molding"

    ''' <summary>
    ''' 压铸
    ''' </summary>
    Public Overrides Property 压铸 As String
        Get
            Return _压铸
        End Get
        Set(value As String)
            _压铸 = value
        End Set
    End Property
    Private _压铸 As String = "Die casting"

    ''' <summary>
    ''' 打印
    ''' </summary>
    Public Overrides Property 打印 As String
        Get
            Return _打印
        End Get
        Set(value As String)
            _打印 = value
        End Set
    End Property
    Private _打印 As String = "Printing"

    ''' <summary>
    ''' 示意
    ''' </summary>
    Public Overrides Property 示意 As String
        Get
            Return _示意
        End Get
        Set(value As String)
            _示意 = value
        End Set
    End Property
    Private _示意 As String = "Schematic"

    ''' <summary>
    ''' 通用
    ''' </summary>
    Public Overrides Property 通用 As String
        Get
            Return _通用
        End Get
        Set(value As String)
            _通用 = value
        End Set
    End Property
    Private _通用 As String = "Universal"

    ''' <summary>
    ''' 电气
    ''' </summary>
    Public Overrides Property 电气 As String
        Get
            Return _电气
        End Get
        Set(value As String)
            _电气 = value
        End Set
    End Property
    Private _电气 As String = "Electrical"

    ''' <summary>
    ''' 气路
    ''' </summary>
    Public Overrides Property 气路 As String
        Get
            Return _气路
        End Get
        Set(value As String)
            _气路 = value
        End Set
    End Property
    Private _气路 As String = "Pneumatic circuit"

    ''' <summary>
    ''' 共享
    ''' </summary>
    Public Overrides Property 共享 As String
        Get
            Return _共享
        End Get
        Set(value As String)
            _共享 = value
        End Set
    End Property
    Private _共享 As String = "Shared"

    ''' <summary>
    ''' 仿真
    ''' </summary>
    Public Overrides Property 仿真 As String
        Get
            Return _仿真
        End Get
        Set(value As String)
            _仿真 = value
        End Set
    End Property
    Private _仿真 As String = "Simulation"

    ''' <summary>
    ''' 必须包括部件序号
    ''' </summary>
    ''' <summary>
    ''' Like its neighbours, this property only returns its stored text. It performs no check of its
    ''' own, whatever its name implies.
    ''' </summary>
    Public Overrides Property 必须包括部件序号 As String
        Get
            Return _必须包括部件序号
        End Get
        Set(value As String)
            _必须包括部件序号 = value
        End Set
    End Property
    Private _必须包括部件序号 As String = "Must include part serial number."

    ''' <summary>
    ''' 紧固件
    ''' </summary>
    Public Overrides Property 紧固件 As String
        Get
            Return _紧固件
        End Get
        Set(value As String)
            _紧固件 = value
        End Set
    End Property
    Private _紧固件 As String = "Fastener"

    ''' <summary>
    ''' 通过
    ''' </summary>
    ''' <summary>
    ''' The two result labels are independent fields. Setting one never changes the other, so a
    ''' caller that shows both must set both.
    ''' </summary>
    Public Overrides Property 通过 As String
        Get
            Return _通过
        End Get
        Set(value As String)
            _通过 = value
        End Set
    End Property
    Private _通过 As String = "Pass"

    ''' <summary>
    ''' 不过
    ''' </summary>
    Public Overrides Property 不过 As String
        Get
            Return _不过
        End Get
        Set(value As String)
            _不过 = value
        End Set
    End Property
    Private _不过 As String = "Fail"

    ''' <summary>
    ''' 获取尺寸参数失败
    ''' </summary>
    Public Overrides Property 获取尺寸参数失败 As String
        Get
            Return _获取尺寸参数失败
        End Get
        Set(value As String)
            _获取尺寸参数失败 = value
        End Set
    End Property
    Private _获取尺寸参数失败 As String = "Failed to obtain dimension parameters"

    ''' <summary>
    ''' 该部件选中失败
    ''' </summary>
    Public Overrides Property 件部件选中失败 As String
        Get
            Return _件部件选中失败
        End Get
        Set(value As String)
            _件部件选中失败 = value
        End Set
    End Property
    Private _件部件选中失败 As String = "Component selection failed; ------"

    ''' <summary>
    ''' 重复添加的部件被跳过
    ''' </summary>
    Public Overrides Property 重复添加的部件被跳过 As String
        Get
            Return _重复添加的部件被跳过
        End Get
        Set(value As String)
            _重复添加的部件被跳过 = value
        End Set
    End Property
    Private _重复添加的部件被跳过 As String = "Duplicate added parts are skipped."

    ''' <summary>
    ''' 请录入完整主参
    ''' </summary>
    Public Overrides Property 请录入完整主参 As String
        Get
            Return _请录入完整主参
        End Get
        Set(value As String)
            _请录入完整主参 = value
        End Set
    End Property
    Private _请录入完整主参 As String = "Please input complete main parameters."

    ''' <summary>
    ''' 网络账户权限与当前TDO软件版本不匹配
    ''' </summary>
    ''' <summary>
    ''' The name contains Latin letters and must match the base declaration exactly for Overrides to
    ''' compile.
    ''' </summary>
    Public Overrides Property 网络账户权限与当前TDO软件版本不匹配 As String
        Get
            Return _网络账户权限与当前TDO软件版本不匹配
        End Get
        Set(value As String)
            _网络账户权限与当前TDO软件版本不匹配 = value
        End Set
    End Property
    Private _网络账户权限与当前TDO软件版本不匹配 As String = "Network account permissions do not match the current TDO software version."

    ''' <summary>
    ''' 还未配置网络请完成数据库网络后再次尝试
    ''' </summary>
    Public Overrides Property 还未配置网络请完成数据库网络后再次尝试 As String
        Get
            Return _还未配置网络请完成数据库网络后再次尝试
        End Get
        Set(value As String)
            _还未配置网络请完成数据库网络后再次尝试 = value
        End Set
    End Property
    Private _还未配置网络请完成数据库网络后再次尝试 As String = "Network is not yet configured. Please complete the database network and try again."

    ''' <summary>
    ''' 未选中单元格
    ''' </summary>
    Public Overrides Property 未选中单元格 As String
        Get
            Return _未选中单元格
        End Get
        Set(value As String)
            _未选中单元格 = value
        End Set
    End Property
    Private _未选中单元格 As String = "Cell is not selected."

    ''' <summary>
    ''' 存在重复的
    ''' </summary>
    Public Overrides Property 存在重复的 As String
        Get
            Return _存在重复的
        End Get
        Set(value As String)
            _存在重复的 = value
        End Set
    End Property
    Private _存在重复的 As String = "There is a duplicate of"

    ''' <summary>
    ''' 应先执行前一步校验
    ''' </summary>
    Public Overrides Property 应先执行前一步校验 As String
        Get
            Return _应先执行前一步校验
        End Get
        Set(value As String)
            _应先执行前一步校验 = value
        End Set
    End Property
    Private _应先执行前一步校验 As String = "The previous step should be checked first."

    ''' <summary>
    ''' 禁止修改SW系统专属名词
    ''' </summary>
    Public Overrides Property 禁止修改SW系统专属名词 As String
        Get
            Return _禁止修改SW系统专属名词
        End Get
        Set(value As String)
            _禁止修改SW系统专属名词 = value
        End Set
    End Property
    Private _禁止修改SW系统专属名词 As String = "Prohibit modification of SolidWorks system proprietary terms."

    ''' <summary>
    ''' 请先配置网络
    ''' </summary>
    Public Overrides Property 请先配置网络 As String
        Get
            Return _请先配置网络
        End Get
        Set(value As String)
            _请先配置网络 = value
        End Set
    End Property
    Private _请先配置网络 As String = "Please configure the network first."

    ''' <summary>
    ''' 方程尺寸所在部件不存在或被压缩无法校验
    ''' </summary>
    Public Overrides Property 方程尺寸所在部件不存在或被压缩无法校验 As String
        Get
            Return _方程尺寸所在部件不存在或被压缩无法校验
        End Get
        Set(value As String)
            _方程尺寸所在部件不存在或被压缩无法校验 = value
        End Set
    End Property
    Private _方程尺寸所在部件不存在或被压缩无法校验 As String = "The equation size is located in a non-existent or compressed component that cannot be verified."

    ''' <summary>
    ''' 不存在该部件
    ''' </summary>
    Public Overrides Property 不存在该部件 As String
        Get
            Return _不存在该部件
        End Get
        Set(value As String)
            _不存在该部件 = value
        End Set
    End Property
    Private _不存在该部件 As String = "This part does not exist."

    ''' <summary>
    ''' 压缩实例中被警告部件已存在于参数部件表必须移除
    ''' </summary>
    Public Overrides Property 压缩实例中被警告部件已存在于参数部件表必须移除 As String
        Get
            Return _压缩实例中被警告部件已存在于参数部件表必须移除
        End Get
        Set(value As String)
            _压缩实例中被警告部件已存在于参数部件表必须移除 = value
        End Set
    End Property
    Private _压缩实例中被警告部件已存在于参数部件表必须移除 As String = "compressed items in the part is existed in the parameter part list, should remove."

    ''' <summary>
    ''' 运算完成
    ''' </summary>
    Public Overrides Property 运算完成 As String
        Get
            Return _运算完成
        End Get
        Set(value As String)
            _运算完成 = value
        End Set
    End Property
    Private _运算完成 As String = "Calculation is complete."

    ''' <summary>
    ''' 未经运算
    ''' </summary>
    Public Overrides Property 未经运算 As String
        Get
            Return _未经运算
        End Get
        Set(value As String)
            _未经运算 = value
        End Set
    End Property
    Private _未经运算 As String = "No operation has been carried out."

    ''' <summary>
    ''' 应用
    ''' </summary>
    Public Overrides Property 应用 As String
        Get
            Return _应用
        End Get
        Set(value As String)
            _应用 = value
        End Set
    End Property
    Private _应用 As String = "Apply."

    ''' <summary>
    ''' 运算
    ''' </summary>
    Public Overrides Property 运算 As String
        Get
            Return _运算
        End Get
        Set(value As String)
            _运算 = value
        End Set
    End Property
    Private _运算 As String = "Calculate"

    ''' <summary>
    ''' 请输入管理密码
    ''' </summary>
    ''' <summary>
    ''' Only prompt text is stored here. The setter and getter never touch any password value.
    ''' </summary>
    Public Overrides Property 请输入管理密码 As String
        Get
            Return _请输入管理密码
        End Get
        Set(value As String)
            _请输入管理密码 = value
        End Set
    End Property
    Private _请输入管理密码 As String = "Please enter the administrator password."

    ''' <summary>
    ''' 密码
    ''' </summary>
    Public Overrides Property 密码 As String
        Get
            Return _密码
        End Get
        Set(value As String)
            _密码 = value
        End Set
    End Property
    Private _密码 As String = "Password"

    ''' <summary>
    ''' 请再次输入密码
    ''' </summary>
    Public Overrides Property 请再次输入密码 As String
        Get
            Return _请再次输入密码
        End Get
        Set(value As String)
            _请再次输入密码 = value
        End Set
    End Property
    Private _请再次输入密码 As String = "Please re-enter your password."

    ''' <summary>
    ''' Excel中无内容或与本装配并不配对
    ''' </summary>
    Public Overrides Property Excel中无内容或与本装配并不配对 As String
        Get
            Return _Excel中无内容或与本装配并不配对
        End Get
        Set(value As String)
            _Excel中无内容或与本装配并不配对 = value
        End Set
    End Property
    Private _Excel中无内容或与本装配并不配对 As String = "The Excel file contains no contents or is not paired with this assembly."

    ''' <summary>
    ''' 没有已参数化部件
    ''' </summary>
    Public Overrides Property 没有已参数化部件 As String
        Get
            Return _没有已参数化部件
        End Get
        Set(value As String)
            _没有已参数化部件 = value
        End Set
    End Property
    Private _没有已参数化部件 As String = "There are no parameterized parts."

    ''' <summary>
    ''' 参数化系统Dgv列头_配置
    ''' </summary>
    ''' <summary>
    ''' Each header has its own field, so the three column captions can be changed one at a time. A
    ''' grid already on screen keeps its old caption until its own header text is assigned again.
    ''' </summary>
    Public Overrides Property 参数化系统Dgv列头_配置 As String
        Get
            Return _参数化系统Dgv列头_配置
        End Get
        Set(value As String)
            _参数化系统Dgv列头_配置 = value
        End Set
    End Property
    Private _参数化系统Dgv列头_配置 As String = "Parameterized System Dgv Column Header Configuration"

    ''' <summary>
    ''' 参数化系统Dgv列头_多配置实例
    ''' </summary>
    Public Overrides Property 参数化系统Dgv列头_多配置实例 As String
        Get
            Return _参数化系统Dgv列头_多配置实例
        End Get
        Set(value As String)
            _参数化系统Dgv列头_多配置实例 = value
        End Set
    End Property
    Private _参数化系统Dgv列头_多配置实例 As String = "Parameterized System Dgv Column Header Multi configuration Instance"

    ''' <summary>
    ''' 参数化系统Dgv列头_顶级路径
    ''' </summary>
    Public Overrides Property 参数化系统Dgv列头_顶级路径 As String
        Get
            Return _参数化系统Dgv列头_顶级路径
        End Get
        Set(value As String)
            _参数化系统Dgv列头_顶级路径 = value
        End Set
    End Property
    Private _参数化系统Dgv列头_顶级路径 As String = "Parameterized System Dgv Column Header Top Level Path"

    ''' <summary>
    ''' 输入1为压缩输入0为解压
    ''' </summary>
    ''' <summary>
    ''' This member only holds the prompt. The getter does not read or enforce the values that the
    ''' prompt asks for.
    ''' </summary>
    Public Overrides Property 输入1为压缩输入0为解压 As String
        Get
            Return _输入1为压缩输入0为解压
        End Get
        Set(value As String)
            _输入1为压缩输入0为解压 = value
        End Set
    End Property
    Private _输入1为压缩输入0为解压 As String = "Input 1 for compression and input 0 for decompression."

    ''' <summary>
    ''' 输入不一致请重新输入
    ''' </summary>
    Public Overrides Property 输入不一致请重新输入 As String
        Get
            Return _输入不一致请重新输入
        End Get
        Set(value As String)
            _输入不一致请重新输入 = value
        End Set
    End Property
    Private _输入不一致请重新输入 As String = "Input is inconsistent, please retype."

    ''' <summary>
    ''' 根类目文件夹名
    ''' </summary>
    Public Overrides Property 根类目文件夹名 As String
        Get
            Return _根类目文件夹名
        End Get
        Set(value As String)
            _根类目文件夹名 = value
        End Set
    End Property
    Private _根类目文件夹名 As String = "Root category folder name"

    ''' <summary>
    ''' 数学表达式URL
    ''' </summary>
    ''' <summary>
    ''' From here on, the members ending in URL hold address text. The setter accepts any string,
    ''' including one that is not a well-formed address, and never checks that it can be reached.
    ''' Any parsing or opening happens wherever the value is used.
    ''' </summary>
    Public Overrides Property 数学表达式URL As String
        Get
            Return _数学表达式URL
        End Get
        Set(value As String)
            _数学表达式URL = value
        End Set
    End Property
    Private _数学表达式URL As String = "Mathematical expression URL"

    ''' <summary>
    ''' 在线视频URL
    ''' </summary>
    Public Overrides Property 在线视频URL As String
        Get
            Return _在线视频URL
        End Get
        Set(value As String)
            _在线视频URL = value
        End Set
    End Property
    Private _在线视频URL As String = "Text description of tutorial"

    ''' <summary>
    ''' 在线文档URL
    ''' </summary>
    Public Overrides Property 在线文档URL As String
        Get
            Return _在线文档URL
        End Get
        Set(value As String)
            _在线文档URL = value
        End Set
    End Property
    Private _在线文档URL As String = "Instructions URL online"

    ''' <summary>
    ''' 更新说明URL
    ''' </summary>
    Public Overrides Property 更新说明URL As String
        Get
            Return _更新说明URL
        End Get
        Set(value As String)
            _更新说明URL = value
        End Set
    End Property
    Private _更新说明URL As String = "Update instructions URL"

    ''' <summary>
    ''' 数模商城URL
    ''' </summary>
    Public Overrides Property 数模商城URL As String
        Get
            Return _数模商城URL
        End Get
        Set(value As String)
            _数模商城URL = value
        End Set
    End Property
    Private _数模商城URL As String = "Digital Mode Mall URL"

    ''' <summary>
    ''' 外挂市场URL
    ''' </summary>
    Public Overrides Property 外挂市场URL As String
        Get
            Return _外挂市场URL
        End Get
        Set(value As String)
            _外挂市场URL = value
        End Set
    End Property
    Private _外挂市场URL As String = "Plugin Market URL"

    ''' <summary>
    ''' 外挂系统在线文档URL
    ''' </summary>
    Public Overrides Property 外挂系统在线文档URL As String
        Get
            Return _外挂系统在线文档URL
        End Get
        Set(value As String)
            _外挂系统在线文档URL = value
        End Set
    End Property
    Private _外挂系统在线文档URL As String = "Plugin system online document URL"

    ''' <summary>
    ''' 版本对比URL
    ''' </summary>
    Public Overrides Property 版本对比URL As String
        Get
            Return _版本对比URL
        End Get
        Set(value As String)
            _版本对比URL = value
        End Set
    End Property
    Private _版本对比URL As String = "Version comparison URL"

    ''' <summary>
    ''' 组队取号URL
    ''' </summary>
    Public Overrides Property 组队取号URL As String
        Get
            Return _组队取号URL
        End Get
        Set(value As String)
            _组队取号URL = value
        End Set
    End Property
    Private _组队取号URL As String = "Teaming up to pick up the number URL"

    ''' <summary>
    ''' 取号在线文档URL
    ''' </summary>
    Public Overrides Property 取号在线文档URL As String
        Get
            Return _取号在线文档URL
        End Get
        Set(value As String)
            _取号在线文档URL = value
        End Set
    End Property
    Private _取号在线文档URL As String = "Pickup Number Online Document URL"

    ''' <summary>
    ''' 安装升级注意事项在线文档URL
    ''' </summary>
    Public Overrides Property 安装升级注意事项在线文档URL As String
        Get
            Return _安装升级注意事项在线文档URL
        End Get
        Set(value As String)
            _安装升级注意事项在线文档URL = value
        End Set
    End Property
    Private _安装升级注意事项在线文档URL As String = "Installation and upgrade considerations online document URL"

    ''' <summary>
    ''' 数据后台在线文档URL
    ''' </summary>
    Public Overrides Property 数据后台在线文档URL As String
        Get
            Return _数据后台在线文档URL
        End Get
        Set(value As String)
            _数据后台在线文档URL = value
        End Set
    End Property
    Private _数据后台在线文档URL As String = "Data backend online document URL"

    ''' <summary>
    ''' 初始化操作在线文档URL
    ''' </summary>
    Public Overrides Property 初始化操作在线文档URL As String
        Get
            Return _初始化操作在线文档URL
        End Get
        Set(value As String)
            _初始化操作在线文档URL = value
        End Set
    End Property
    Private _初始化操作在线文档URL As String = "Initialization operation online document URL"

    ''' <summary>
    ''' 机械锁不可修改在线文档URL
    ''' </summary>
    Public Overrides Property 机械锁不可修改在线文档URL As String
        Get
            Return _机械锁不可修改在线文档URL
        End Get
        Set(value As String)
            _机械锁不可修改在线文档URL = value
        End Set
    End Property
    Private _机械锁不可修改在线文档URL As String = "Machanical Lock Online Document URL"

    ''' <summary>
    ''' 属性管理器在线文档URL
    ''' </summary>
    Public Overrides Property 属性管理器在线文档URL As String
        Get
            Return _属性管理器在线文档URL
        End Get
        Set(value As String)
            _属性管理器在线文档URL = value
        End Set
    End Property
    Private _属性管理器在线文档URL As String = "Attribute Manager Online Document URL"

    ''' <summary>
    ''' 环境自检在线文档URL
    ''' </summary>
    Public Overrides Property 环境自检在线文档URL As String
        Get
            Return _环境自检在线文档URL
        End Get
        Set(value As String)
            _环境自检在线文档URL = value
        End Set
    End Property
    Private _环境自检在线文档URL As String = "Environment self-test online document URL"

    ''' <summary>
    ''' 其他在线文档URL
    ''' </summary>
    Public Overrides Property 其他在线文档URL As String
        Get
            Return _其他在线文档URL
        End Get
        Set(value As String)
            _其他在线文档URL = value
        End Set
    End Property
    Private _其他在线文档URL As String = "Other online document URL"

    ''' <summary>
    ''' 备份系统在线文档URL
    ''' </summary>
    Public Overrides Property 备份系统在线文档URL As String
        Get
            Return _备份系统在线文档URL
        End Get
        Set(value As String)
            _备份系统在线文档URL = value
        End Set
    End Property
    Private _备份系统在线文档URL As String = "备份系统在线文档URL"

    ''' <summary>
    ''' 部件系统在线文档URL
    ''' </summary>
    Public Overrides Property 部件系统在线文档URL As String
        Get
            Return _部件系统在线文档URL
        End Get
        Set(value As String)
            _部件系统在线文档URL = value
        End Set
    End Property
    Private _部件系统在线文档URL As String = "Partsystemonlinedo"

    ''' <summary>
    ''' Prod在线文档URL
    ''' </summary>
    Public Overrides Property Prod在线文档URL As String
        Get
            Return _Prod在线文档URL
        End Get
        Set(value As String)
            _Prod在线文档URL = value
        End Set
    End Property
    Private _Prod在线文档URL As String = "Prodonlinedoc"

    ''' <summary>
    ''' 路径批处理在线文档URL
    ''' </summary>
    Public Overrides Property 路径批处理在线文档URL As String
        Get
            Return _路径批处理在线文档URL
        End Get
        Set(value As String)
            _路径批处理在线文档URL = value
        End Set
    End Property
    Private _路径批处理在线文档URL As String = "路径批处理在线文档URL"

    ''' <summary>
    ''' 购买URL
    ''' </summary>
    ''' <summary>
    ''' A blank or Nothing assignment is stored as is, the same as for the other address members. A
    ''' caller that opens the address directly gets whatever was assigned.
    ''' </summary>
    Public Overrides Property 购买URL As String
        Get
            Return _购买URL
        End Get
        Set(value As String)
            _购买URL = value
        End Set
    End Property
    Private _购买URL As String = "Purchase URL"

    ''' <summary>
    ''' 升级下载TDO1URL
    ''' </summary>
    ''' <summary>
    ''' The three download addresses are separate fields. Replacing one does not update the others.
    ''' </summary>
    Public Overrides Property 升级下载TDO1URL As String
        Get
            Return _升级下载TDO1URL
        End Get
        Set(value As String)
            _升级下载TDO1URL = value
        End Set
    End Property
    Private _升级下载TDO1URL As String = "Upgrade download TDO1.0 URL"

    ''' <summary>
    ''' 升级下载TDO2URL
    ''' </summary>
    Public Overrides Property 升级下载TDO2URL As String
        Get
            Return _升级下载TDO2URL
        End Get
        Set(value As String)
            _升级下载TDO2URL = value
        End Set
    End Property
    Private _升级下载TDO2URL As String = "Upgrade download TDO2.0 URL"

    ''' <summary>
    ''' 升级下载TDO3URL
    ''' </summary>
    Public Overrides Property 升级下载TDO3URL As String
        Get
            Return _升级下载TDO3URL
        End Get
        Set(value As String)
            _升级下载TDO3URL = value
        End Set
    End Property
    Private _升级下载TDO3URL As String = "Upgrade download TDO3.0 URL"

    ''' <summary>
    ''' 建议URL
    ''' </summary>
    Public Overrides Property 建议URL As String
        Get
            Return _建议URL
        End Get
        Set(value As String)
            _建议URL = value
        End Set
    End Property
    Private _建议URL As String = "Suggested URL"

    ''' <summary>
    ''' 拓展包URL
    ''' </summary>
    Public Overrides Property 拓展包URL As String
        Get
            Return _拓展包URL
        End Get
        Set(value As String)
            _拓展包URL = value
        End Set
    End Property
    Private _拓展包URL As String = "Expansion package URL"

    ''' <summary>
    ''' 什么叫单机激活URL
    ''' </summary>
    Public Overrides Property 什么叫单机激活URL As String
        Get
            Return _什么叫单机激活URL
        End Get
        Set(value As String)
            _什么叫单机激活URL = value
        End Set
    End Property
    Private _什么叫单机激活URL As String = "What is called stand-alone activation URL?"

    ''' <summary>
    ''' 公告URL
    ''' </summary>
    Public Overrides Property 公告URL As String
        Get
            Return _公告URL
        End Get
        Set(value As String)
            _公告URL = value
        End Set
    End Property
    Private _公告URL As String = "Announcement URL"

    ''' <summary>
    ''' AI_kimi_URL
    ''' </summary>
    ''' <summary>
    ''' The name uses underscores and Latin letters. It must still match the base member exactly for
    ''' the override to hold.
    ''' </summary>
    Public Overrides Property AI_kimi_URL As String
        Get
            Return _AI_kimi_URL
        End Get
        Set(value As String)
            _AI_kimi_URL = value
        End Set
    End Property
    Private _AI_kimi_URL As String = "AI_kimi_URL"

    ''' <summary>
    ''' 智能更名输出结果URL
    ''' </summary>
    Public Overrides Property 智能更名输出结果URL As String
        Get
            Return _智能更名输出结果URL
        End Get
        Set(value As String)
            _智能更名输出结果URL = value
        End Set
    End Property
    Private _智能更名输出结果URL As String = "Smart renaming output result URL"

    ''' <summary>
    ''' 创建三视图在线文档URL
    ''' </summary>
    Public Overrides Property 创建三视图在线文档URL As String
        Get
            Return _创建三视图在线文档URL
        End Get
        Set(value As String)
            _创建三视图在线文档URL = value
        End Set
    End Property
    Private _创建三视图在线文档URL As String = "Online document URL for creating three views"

    ''' <summary>
    ''' 集成式与接口式的区别URL
    ''' </summary>
    Public Overrides Property 集成式与接口式的区别URL As String
        Get
            Return _集成式与接口式的区别URL
        End Get
        Set(value As String)
            _集成式与接口式的区别URL = value
        End Set
    End Property
    Private _集成式与接口式的区别URL As String = "The differences between integrated and interface styles URL"

    ''' <summary>
    ''' TDO辞典URL
    ''' </summary>
    Public Overrides Property TDO辞典URL As String
        Get
            Return _TDO辞典URL
        End Get
        Set(value As String)
            _TDO辞典URL = value
        End Set
    End Property
    Private _TDO辞典URL As String = "TDO Dictionary URL"

    ''' <summary>
    ''' 实体清单在线文档URL
    ''' </summary>
    Public Overrides Property 实体清单在线文档URL As String
        Get
            Return _实体清单在线文档URL
        End Get
        Set(value As String)
            _实体清单在线文档URL = value
        End Set
    End Property
    Private _实体清单在线文档URL As String = "Entity List Online Document URL"

    ''' <summary>
    ''' 安装包URL
    ''' </summary>
    ''' <summary>
    ''' This address has the same rules as the other URL members: its setter performs no validation,
    ''' and the getter returns the last value assigned.
    ''' </summary>
    Public Overrides Property 安装包URL As String
        Get
            Return _安装包URL
        End Get
        Set(value As String)
            _安装包URL = value
        End Set
    End Property
    Private _安装包URL As String = "Official website URL for downloading the installation package"

    ''' <summary>
    ''' 服务器列表URL
    ''' </summary>
    Public Overrides Property 服务器列表URL As String
        Get
            Return _服务器列表URL
        End Get
        Set(value As String)
            _服务器列表URL = value
        End Set
    End Property
    Private _服务器列表URL As String = "Server list URL"

    ''' <summary>
    ''' 共享类库在线文档URL
    ''' </summary>
    Public Overrides Property 共享类库在线文档URL As String
        Get
            Return _共享类库在线文档URL
        End Get
        Set(value As String)
            _共享类库在线文档URL = value
        End Set
    End Property
    Private _共享类库在线文档URL As String = "Online document URL for shared class libraries"

    ''' <summary>
    ''' 圆孔统计在线文档URL
    ''' </summary>
    Public Overrides Property 圆孔统计在线文档URL As String
        Get
            Return _圆孔统计在线文档URL
        End Get
        Set(value As String)
            _圆孔统计在线文档URL = value
        End Set
    End Property
    Private _圆孔统计在线文档URL As String = "Online document URL for circular hole statistics"

    ''' <summary>
    ''' Replaces the inherited texts with English ones. Visual Basic runs the Language_zh
    ''' constructor before this body, so each field assigned here overwrites the value set there.
    ''' Any field this constructor does not assign keeps the text Language_zh gives it.
    ''' </summary>
    Public Sub New()
        请明日再试 = "Please try again tomorrow"
        请重启 = "Please restart"
        请重启软件 = "Authorized, Please in Help and Register to refresh the register"
        月付订单无法注册当前计算机 = "Online version Order No.cannot register the current PC, please be informed"
        发现新版本 = "Discover the new version，Double-click here to install"
        许可验证失败 = "License validation failed"
        原始密码不能为空 = "The old password cannot be empty"
        新密码不能为空 = "The new password cannot be empty"
        两次密码输入不一致 = "The two password entries are inconsistent"
        注册成功 = "Registration successful"
        注册失败 = "Registration failed"
        请重新登陆 = "Please log in again,Account expiration or The current account is logged in to another device"
        请勿重复 = "Do not download repeatedly"

        项目卡标题 = "SWTDO"
        项目卡标题企业版 = "SWTDO Enterprise"

        快捷取号 = "QIK No."
        快捷取号说明 = "Quick GetNo."
        随机着色 = "Color"
        随机着色说明 = "Chromatically"
        部件加速 = "SpeedUP"
        部件加速说明 = "SpeedUP"
        工程图输出 = "Draw Output"
        工程图输出说明 = "Drawings Output"
        创建三视图 = "CreateView3"
        创建三视图说明 = "CreateView3"
        钣金输出 = "SM Flatten"
        钣金输出说明 = "Sheet metal export FlatPattern"
        数模输出 = "Digital model"
        数模输出说明 = "Digital model Output"
        部件系统 = "Parts Sys"
        部件系统说明 = "Parts system"
        ' Each command has a short label and a longer ...说明 text that are assigned separately.
        ' Some pairs, such as 部件加速 and 属性管理器, hold the same text in both fields.
        Prod中心 = "Prod Center"
        Prod中心说明 = "Prod System"
        备份系统 = "BackUp Sys"
        备份系统说明 = "Backup system"
        替换图框 = "TitleBlock Rep"
        替换图框说明 = "Title block replace，Support multiple selection under assembly, support part and drawings. Replace an existing drawing frame with a standard frame and modify the drawing standard to replace only the frame, not the properties"
        绘图标准 = "Draf Standards"
        绘图标准说明 = "Drafting Standards"
        属性管理器 = "Prop Manager"
        属性管理器说明 = "Prop Manager"
        属性格式化 = "Prop Format"
        属性格式化说明 = "Property Format，File name format is first. Under assembly, multiple selection is supported"
        代号序列化 = "Cons DWG No."
        代号序列化说明 = "Consecutive DWG No.，Please check out the onlineDoc"
        自动更名 = "Rename"
        自动更名说明 = "Includes SmartRename and QuickRename, Property is first.Under assembly, multiple selection is supported"
        取号系统 = "Get No."
        取号系统说明 = "Get No."
        外挂系统 = "Plugin Sys"
        外挂系统说明 = "Plugin systemtem"
        打开路径 = "OpenPath"
        打开路径说明 = "Open the current Parts path or selected the component path under assembly"
        路径批处理 = "Batch"
        路径批处理说明 = "Files Batch"
        环境自检 = "Self Test"
        环境自检说明 = "Self Test"
        引用修复 = "Ref Repair"
        引用修复说明 = "If the reference of the current file has the exact same file name as the reference under the current file path, the reference will be fixed to the current file path, for example, drawing a exists in folder X, part A under folder Y is referenced, and if part A also exists in folder Y, the reference of drawing a is repaired to part A under Y"
        智能AI = "AI assistant"
        智能AI说明 = "The framework that integrates a variety of AI tools, it is recommended to set SW shortcuts, and all TDO commands support SW keyboard shortcut definitions. You ignore the role of the AI, and you'll be the next one to fight with the turnip"
        数模商城 = "Cad Shopping"
        数模商城说明 = "Cad Shopping"
        产品预设 = "Part Parameterization"
        产品预设说明 = "Part Parameterization"
        文件集标记 = "ParmMark"
        文件集标记说明 = "Parametric Mark"
        前端生成 = "ParmMark"
        前端生成说明 = "ParmMark"
        参数化关系式说明 = "Parametric relations"
        指导与激活 = "HP and R"
        指导与激活说明 = "Help and Register"
        检入 = "Check In"
        检入说明 = "Check In"
        检出 = "Check Out"
        检出说明 = "Check Out"
        类库 = "Class Library"
        类库说明 = "Class Library discription"
        实体清单 = "Bodylist"
        实体清单说明 = "Support multi selection batch processing under assembly,assign cutting list propertis"
        记事本 = "Note"
        记事本说明 = "Note，On the Windows desktop"
        ' The menu label is "SWTDO INT", while step texts such as 初始化步骤 and 请在SW中完成文件部署 spell it
        ' "SWTDO Int". A change to this label does not carry over into those texts.
        SWTDO初始化 = "SWTDO INT"
        SWTDO企业版 = "SWTDO Enterprise"
        SWTDO数据库网络 = "SWTDO Enterprise Modules and Networks"
        数据库网络 = "DB and Net"
        数据库网络说明 = "Database and Networks"
        模块注册 = "ModReg"
        模块注册说明 = "Model register"
        系统初始化 = "Initialization"
        系统初始化说明 = "Initialization"
        数据后台 = "Data Control"
        数据后台说明 = "Data Control"
        圆孔统计 = "Circle Stats"
        圆孔统计说明 = "Count the number of circular edges in the parts and calculate the size"
        注册 = "Register"

        提示 = "Tips:"
        本命令仅适用于装配和零件 = "This command applies only to assembly and parts"
        本命令仅适用于装配 = "This command applies only to assembly"
        完成 = "OK"
        零件 = "Part"
        已写入剪贴板 = "Written to the clipboard,Please press Ctrl+V to use it"
        属性格式化对工程图说明 = "Only not drawings created from assembly or part，For example, the route map is recommended, please confirm"
        如属性已存在值是否保留原值 = "If the properties already has a value, do you keep it?"
        格式优先原则 = "File name format is first.DWG No.and TITLE will be deleted,the program will give them new values. "
        注意 = "Note: "
        文件占用提示行1 = "If the current component related drawings, assemblies, and parts, has been started by SW, or by another SW file reader (which means the file is occupied),"
        文件占用提示行2 = "the Rename will be invalid, the associated file should be closed and run again. You will be reminded whether to continue?"
        更名失败提示行0 = "Files or Reference drawings, assembly, fail to rename. Followings are possible reasons:"
        更名失败提示行1 = "1, It contains read-only files ，like Toolbox"
        更名失败提示行2 = "2, The file has been started by another SW reader"
        更名失败提示行3 = "3, A file with the same name has already existed."
        更名失败提示行4 = "4, The current Windows account does not have authority to delete or create files "
        更名失败提示行5 = "5, Check the file's ""FileType"", Isn't it forbid ReName"
        更名失败提示行6 = "6, Selecting the same component multiple times within the view will also prompt for failure"
        属性修改失败提示行0 = " parts' Property modification failed"
        属性修改失败提示行1 = "Lightweight,Suppress,Virtual or Not saved Parts is not supported"
        本命令仅适用于工程图环境 = "This command is only applicable to Drawing"
        无工程图 = "There are no drawings"
        请校验模板完整性 = "Please use Self test to check Document template integrity"
        当前项目的SW文件夹路径不存在 = "The SW folder path of the current project does not exist"
        要关闭其他文档吗 = "You want to close another document? It will not be saved"
        必须关闭所有文档才可执行 = "All documents must be closed before execution"
        ' This is a keyword, not a message. Its hyphenated form differs from the next field's
        ' "Sheet Metal Thickness". That next value is also repeated in 钣金厚度 and 钣金厚 further down,
        ' so changing it means changing all three to match.
        ISsheet判断 = "Sheet-Metal"
        用钣金厚度属性判断是否钣金的判断词 = "Sheet Metal Thickness"
        网络连接性DNS失败服务器证书验证或超时等问题造成的网络认证失败 = "The request failed due to an underlying issue such as network connectivity, DNS failure, server certificate validation or timeout."

        当前项目文件夹内存在只读文件 = "There are read-only files in the current project folder, which will cause abnormal operation. The read-only status should be lifted. If only checking equations, they can be ignored"
        服务器接口无效 = "The server interface is invalid and has been switched to local"
        零件多实体着色提示 = "Multi-body is detected, part-level appearance shading, select Yes, and solid-level appearance shading, select No"
        ' The path values here start with a backslash and have no trailing separator. They are
        ' meant to be appended to a root folder, for example "D:\Work" & this gives
        ' "D:\Work\SWTDODT". A root that already ends in "\" would produce a doubled separator.
        SW设计库路径 = "\SWTDODT"
        ' This value repeats the \SWTDODT prefix of SW设计库路径 as literal text rather than building
        ' on that field. Every 设计库…路径 line below does the same. Renaming the library folder
        ' therefore means editing each line by hand. 设计库自定义属性文件路径 and 设计库z自定义属性文件路径 hold the same
        ' value and must stay equal.
        OneFile路径 = "\SWTDODT\Document templates\LorviRo\OneFile.DRWDOT"
        设计库零件路径 = "\SWTDODT\Document templates\LorviRo\Part.PRTDOT"
        设计库装配路径 = "\SWTDODT\Document templates\LorviRo\Assembly.ASMDOT"
        设计库A4P路径 = "\SWTDODT\Document templates\LorviRo\A4P.DRWDOT"
        设计库w文件模板路径 = "\SWTDODT\Document templates"
        设计库BOM路径 = "\SWTDODT\Bom templates"
        设计库自定义属性文件路径 = "\SWTDODT\Custom Property Files"
        设计库h绘图标准路径 = "\SWTDODT\Drafting Standards"
        设计库h宏路径 = "\SWTDODT\Macros"
        设计库c材质库路径 = "\SWTDODT\Material Databases"
        设计库t图纸格式路径 = "\SWTDODT\Sheet Formats"
        设计库h焊件切割清单路径 = "\SWTDODT\Weldment Cut List Templates"
        设计库x修订表路径 = "\SWTDODT\Revision Table Templates"
        设计库k草图块路径 = "\SWTDODT\Blocks"
        设计库y颜色样块路径 = "\SWTDODT\Color Swatches"
        设计库w自定义外观路径 = "\SWTDODT\Custom Appearances"
        设计库r设计日志路径 = "\SWTDODT\Design Jounal templates"
        设计库s设计库路径 = "\SWTDODT\Design Library"
        设计库c常用尺寸路径 = "\SWTDODT\Dimension"
        设计库h焊件轮廓路径 = "\SWTDODT\Weldment Profiles"
        设计库z自定义属性文件路径 = "\SWTDODT\Custom Property Files"
        设计库c冲孔表路径 = "\SWTDODT\Punch Table Template"
        设计库DWG映射路径 = "\SWTDODT\DWG Map"
        设计库DWG库路径 = "\SWTDODT\DWG Templates"
        设计库S设置复制路径 = "\SWTDODT\Settings"
        设计库w外挂路径 = "\SWTDODT\Plugings"
        设计库b钣金折弯系数表路径 = "\SWTDODT\Bend Table Files"
        ' This is the English resource folder. The next value is this one plus "\Custom Property
        ' Files", written out in full, so both lines must change together.
        Resources路径 = "\Resources\libraryEn"
        Resources自定义属性文件夹路径 = "\Resources\libraryEn\Custom Property Files"


        项目路径报价单 = "2.Quotation"
        项目路径开发资料 = "3.Development materials"
        项目路径照片 = "4.Photos"
        项目路径设计参考 = "5.Reference for design"
        项目路径其他文件 = "6.Other documents"
        项目路径报告 = "7.Report"
        项目路径专利 = "8.Patents"



        ' These template paths have no \SWTDODT prefix, so they are fragments under a template
        ' folder. "\DWG Map" is the tail of 设计库DWG映射路径. 零件DOT and 装配体DOT are the tails of 设计库零件路径
        ' and 设计库装配路径. Each pair must name the same file.
        DWG映射模板文件路径 = "\DWG Map"
        零件DOT模板文件路径 = "\LorviRo\Part.PRTDOT"
        装配体DOT模板文件路径 = "\LorviRo\Assembly.ASMDOT"
        修订表模板文件路径 = "\Revision Table.sldrevtbt"
        ' These four values end in the property-template extensions .drwprp, .wldprp, .prtprp and
        ' .asmprp. The extension is part of the file name, so rewording the visible part must
        ' leave it unchanged.
        MEzbw_工程图属性模板模板文件路径 = "\Drawings Property template.drwprp"
        MEzbw_焊件属性模板模板文件路径 = "\Weldment Property template.wldprp"
        MEzbw_零件属性模板模板文件路径 = "\Part Property template.prtprp"
        MEzbw_装配体属性模板模板文件路径 = "\Assembly Property template.asmprp"
        绘图标准模板文件路径 = "\Drawings Drafting Standards.sldstd"
        Part标准模板文件路径 = "\Part Drafting Standards.sldstd"
        全方程BOM表模板文件路径 = "\Equation Bom.sldbomtbt"
        去质量参数全方程BOM表模板文件路径 = "\Equation Bom NoMass.sldbomtbt"
        折弯系数表模板文件路径 = "\Bend Table File.sldbndtbt"
        冲孔表模板文件路径 = "\Punch Table Template.sldpuntbt"
        混合实体全参数切割清单模板文件路径 = "\All Parameter List table File.sldwldtbt"

        打包提示行1 = " Please package the file or save it to ""Workspace\Proj Folder\SW Folder"" before re-running "
        打包提示行2 = " To create a new project, please use the Get number system "
        没有活动文档 = "There is no active file"
        提示保存 = "The file has not been saved, please save it before use it "
        已打包到 = "It has been packaged to "
        ' In the three date formats that follow, HH is the 24-hour clock, so 14:05:09 gives 140509
        ' in both the file-name and database patterns. The file-name pattern holds only digits and
        ' one underscore, which Windows allows in file names. The database pattern contains
        ' colons, which Windows does not allow in file names, so the two patterns must not be
        ' swapped. The file-name and short-date patterns put the month before the year, so names
        ' built from them do not sort by date.
        SW系统设置完成 = "The initialization of SWTDO is completed."
        的配置 = "'s Configuration"
        缺失代号无法入库 = ",There is no property's DWG No., please re-store the data after datainset"
        文件名yyyyMMddHHmmss = "HHmmss_MMddyyyy"
        数据库yyyyMMddHHmmss = "yyyy-MM-dd HH:mm:ss"
        短日期yyyyMMdd = "MMddyyyy"
        邮件地址填写错误将无法接收登录密码 = "Email address filled in incorrectly, login password cannot be received, please check again"
        如无误请确定 = "If you are certain that there are no errors, please confirm"
        邮件单号下单途径出错将造机器码错误应细致检查 = "If there is an error in the email, tracking number, and order channel, the machine code will be incorrect, and it should be carefully checked"
        如新增模块注册 = "If you add a module registration, you must restart DataControl to take effect"
        提示激活 = "SWTDO is not activated. Do you want to log in or register? Network users should check the network status"
        提示使用Datacontrol激活 = "The software is not registered. Please use Data Control after registration"
        当前版本 = "Current Ver "
        断网提示 = " The network is not connected "
        全新安装准备 = "The upgrade will close the current program and please ensure that SW has been exited. If SW is running, select No and run the upgrade again after exiting SW. Do you want to continue?"
        请选择支付途径和输入订单号及下单邮件 = "Please select the payment method and enter the orderNo."
        接下来请于windows控制面板卸载本软 = "Next, uninstall the software from windows Control Panel"
        请先选择原项目路径 = "Please select the original project path first"
        新旧路径必选 = "Old and new paths are required"
        对SW的文件引用机制不够了解 = "If you don't know enough about SW's file reference mechanism, or the version of SW is earlier than 2019, it is not recommended to delete it directly"
        已退出 = "Logged out,You can sign in to other devices"
        登录成功 = "Login successful"
        登录失败 = "Login failed"
        注销设备失败 = "Logout failed"
        无生产文件导出请检查生产文件是否存放于Prod = "No production files are outputed，Please check that the production files are saved in Prod"
        如修改安装路径 = "If you modify the installation path, you should first make a system backup (DataControl-System Tools-Backup), upgrade the installation, and then restore the system"
        数据后台不支持缩略图导出 = "The DataControl only supports data export and does not support media generation; If you need a thumbnail, please start the SW, Prod system - query, and then export it to Excel containing the thumbnail"
        实际导出文件数量为 = "The actual number Of exported files Is"
        实际导出文件数量为2 = " pices, Less than the set number of exported files = "
        实际导出文件数量为3 = " lines x "
        实际导出文件数量为4 = " types, The Prod folder should be checked for any missing drawings"
        邮件发送成功 = "Thank you for registering. Please be patient and wait for 24 hours"
        邮件发送失败 = "Email sending failed"
        请先登录网络账号 = "Please log in first"
        请输入问题或意见 = "Please enter a question or opinion"
        单机激活已完成请勿重复激活 = "The current computer is activated and there is no need to repeat activation"
        退出 = "Exit"
        刹车 = "Brake"
        批处理已强制中断 = "Batch processing has been forcibly interrupted"
        左键刹车右键菜单 = "Left press on the brake, right click on the menu"
        自动备份运行中 = "The automatic backup is running and cannot be disabled"
        外挂表字段_名称 = "Name"
        外挂表字段_对象 = "Applies"
        外挂表字段_工具分类 = "Tool Type"
        外挂表字段_模块名 = "ModuleName"
        外挂表字段_说明 = "Description"
        外挂表字段_工具路径 = "ToolPath"
        外挂表字段_类型 = "Type"
        ' Several Prod column texts repeat general fields set further down. Ver matches 版本, Qty
        ' matches 数量, DRAWN matches 设计者, File Type matches 文件区分, and Source, Process, Paint,
        ' Specs, Raw, Mass and SurfaceArea match their plain counterparts. They are separate
        ' assignments, so editing one leaves the other unchanged.
        Prod表字段_清单名称 = "ListName"
        表字段_代号 = "DWG No."
        表字段_名称 = "TITLE"
        Prod表字段_版本 = "Ver"
        Prod表字段_数量 = "Qty"
        Prod表字段_设计者 = "DRAWN"
        Prod表字段_文件区分 = "File Type"
        表字段_部件分类 = "Parts Type"
        Prod表字段_来源 = "Source"
        Prod表字段_扩展名 = "ext"
        Prod表字段_标记 = "Marker"
        表字段_配置 = "Configuration Name"
        ' "FileName" has no space, unlike 文件名 ("File Name") further down. It does match
        ' ProdTool_文件名 exactly.
        Prod表字段_文件名 = "FileName"
        ' This value matches Part表字段_路径 below. ext on the Prod扩展名 line also matches 扩展.
        Prod表字段_路径 = "Path"
        Prod表字段_工艺 = "Process"
        Prod表字段_喷涂 = "Paint"
        Prod表字段_型号 = "Specs"
        Prod表字段_素材 = "Raw"
        Prod表字段_质量 = "Mass"
        Prod表字段_表面积 = "SurfaceArea"
        置顶展开面 = "FlatTopView"
        已钉住 = "Pining"
        已悬浮 = "No Pin"

        ' "Last Save Date" is shared with 备份表字段_变更时间. 最终保存 further down uses "Last Saved Date", so
        ' these texts are not interchangeable when compared as strings.
        Part表字段_更新时间 = "Last Save Date"
        Part表字段_备用1 = "Standby1"
        Part表字段_参数串 = "ParameterString"
        Part表字段_路径 = "Path"
        Part表字段_已参数化 = "Parameterization"
        ' Parm顶级路径 and Parm配置 match the 参数化系统Dgv列头 texts for the top path and the configuration.
        ' Parm尺寸名 and Parm尺寸值 match 尺寸名 and 尺寸值.
        Parm顶级路径 = "TopPath"
        ' Parm缩略图 and Parm图片路径 differ from 缩略图 ("Picture") and 图片路径 ("PicturePath"), so the two
        ' sets of headers read differently.
        Parm缩略图 = "Thumbnail"
        Parm重命名 = "ReName"
        Parm增量 = "Increment"
        Parm下限 = "LL"
        Parm上限 = "UL"
        Parm尺寸名 = "DimName"
        Parm阵列 = "Pattern"
        Parm尺寸值 = "DimValue"
        Parm缩写 = "Ab"
        Parm图片路径 = "PicPath"
        Parm配置 = "Conf"
        Parm方程式 = "Eq"
        Parm参数化部件 = "ParmPart"
        Parm可压缩实例 = "SupEntity"
        ' "ConfPart" differs from 参数化系统Dgv列头_多配置实例 ("MultiConfInstance"), although the field names
        ' share the 多配置实例 part.
        Parm多配置实例 = "ConfPart"
        不符合增量指定推荐设置为 = "Doesn't meet the delta designation. The recommended setting is:"

        备份表字段_缩略图 = "Thumbnail"
        备份表字段_关键词 = "KW"
        备份表字段_重要等级 = "LV"
        备份表字段_变更时间 = "Last Save Date"
        备份表字段_变更内容 = "Modificated content"
        备份表字段_打包路径 = "Pack Path"
        备份表字段_项目名称 = "Project Name"
        备份表字段_图片路径 = "Picture Path"
        迁移后的项目仅可通过DataControl导出生产文件 = "The Transfer is complete, you can output only the production files of the Transfer project through DataControl"

        ' CutlistitemName here matches 切割清单项目名 further down. PropName and Propvalue differ from
        ' 属性名 ("Property name") and 属性值 ("Property values").
        dgvcutlist字段_部件路径 = "PathName"
        dgvcutlist字段_切割清单项目名 = "CutlistitemName"
        dgvcutlist字段_属性名 = "PropName"
        dgvcutlist字段_属性值 = "Propvalue"
        未选择任何数据 = "No data has been selected"
        没有记录不能导出数据 = "Data cannot be exported without record  "
        文件保存位置 = "File save location"
        数据导出成功 = "Data export is successful"
        已删除条数提示 = " piece of data has been deleted (files are not deleted)"
        文件不存在 = "File does not exist"
        该路径备份已不存在 = "The backup files don’t exist now and only records are deleted"
        激活校验失败 = "Registration verification failed"
        机器码已复制到剪贴板 = "Machine code has been copied to the clipboard,please use ""Ctrl+V"""
        请输入用激活码 = "Please enter the registration code"
        激活码无效 = "The registration code is invalid"
        初始化提示行1 = "Note that registration or login is completed, and system initialization is also required to use normally. with steps below:"
        初始化提示行2 = "Solidworks - Tools - SWTDO Int - Initialize"
        初始化提示行3 = "Please keep the registration code properly"
        数据库初始化提示 = "The database already exists. If you continue, the original database file will be deleted"
        数据库初始化完成 = "Database initialization is completed"
        数据库初始化失败因为 = "Database initialization failed because:"
        数据导出完成并保存于 = "Data export is completed and has been saved at"
        数据导出失败因为 = "Data export failed because"
        数据库压缩完成 = "Database compression is complete"
        数据库压缩失败因为 = "Database compression fails because"
        提示单机激活许可备份失败 = "Stand-alone activation license file backup failed, network version users, please ignore it"
        提示用户信息备份失败 = "User information backup fails, please ignore some users who have never logged in to the account"
        重要 = "Important!!"
        提示数据库备份失败 = "Database backup failed"
        提示配置文件备份失败 = "If the initialization backup fails, if the initialization is redone during the import, the use will not be affected"
        系统备份完成通知 = "The system backup is completed and the files have been copied to the desktop"
        系统备份失败通知 = "System backup failed because"
        系统还原完成通知 = "System restored"
        系统还原失败通知 = "System restore failed because"
        本命令不可独立运行 = "This command cannot be run on its own"
        未连接网络 = "Unconnected network"
        正在使用代理服务器 = "You are using a network proxy, if there is an exception, such as a SW exits, please close the proxy, if you do not see an abnormality, please ignore it"
        ﾕｰｻﾞﾃﾞｰﾀ正確 = "User information is validated successfully"
        更新情報準備中 = "Start reading updates..."
        未检查到任何更新 = "No updates have been found"
        该版本 = "This version"
        已是最新版本 = " is the latest version"
        当前最新版本为 = "The current latest version is:"

        即将下载 = "Please wait 10 minutes to download the latest version. Do not interrupt."
        下载完成 = "Download completed"
        更新完成 = "The update is completed and the software is about to be restarted"
        请先完成模块注册 = "Please complete the module registration first, and the location is in the DataControl - Enterprise Edition settings"
        请先完成模块预设置 = "Please complete the module presets, and the location is in the DataControl - Enterprise Edition settings"
        请查看禁用邮件列表 = "Please check the Suppressed Mailing List"
        提示删除SW设计库 = "In this path, the folder ""SWTDO"" already exists, please delete it first and then execute it again"
        初始项目序号不可小于1 = "The Initial Project number cannot be less than 1"
        ' Both flange texts begin with a separator character: an underscore here and a space in
        ' the next field. Appended to a name such as "Part1" they give "Part1_Flange" or "Part1
        ' Flange". Trimming the leading character would join the words directly.
        _法兰 = "_Flange"
        空格法兰 = " Flange"
        请输入设计者 = "Please enter DRAWN"
        测试项目 = "Test Project"
        模板文件部署已完成 = "The Document templates setup is complete"
        机械锁已创建 = "Mechanical lock has been created"
        部署确认 = "Select the first setting or other than first"
        初始项目序号不可为0 = "The initial Project number cannot be 0"
        星参数必填 = "* parameters is mandatory"
        部件初始序号应大于最大序号 = "The initial Parts number should be greater than the maximum Parts number"
        项目初始序号应大于最大序号 = "The initial Project number should be greater than the maximum Project number"
        反对C盘 = "C disk, is the system partition. It is recommended to use other partitions to install, continue?"
        建议DE盘 = "In order to transfer data between different PCS, it is only recommended to set the workspace to D, E zone. If you use other partitions you have to modify database. It is a certain risk, continue ?"
        提示SY系统备份 = "Note: Initialization will modify the SWTDO, make sure you have backed up the system settings in the SW replication Settings wizard"
        是否继续运行 = "continue ?"
        务请创建一个项目 = "Be sure to create a project and enter the project name"
        属性标签模板创建完成 = "The property marker template is created"
        初始化已完成 = "Initialization is complete"
        删除Locked = "Please delete the file named ""Locked"" in this soft installation directory and try again"
        创建项目 = "Creat project"
        请输入待创建项目名称 = "Please enter the name of the project to be created, such as "" gearbox """
        请输入部件名称 = "Please enter parts name"
        该项目路径已存在 = "The project path already exists"
        已创建 = "Created"
        请先创建项目路径 = "Create the project path first,please use Get DWG No."
        文件已经存在 = "File already exists"
        项目文件夹 = "Proj folder"
        多个SW启动警告 = "Windows is running multiple Solidworks,SWTDO will run incorrectly，Please Ctrl+Alt+Del to start Windows Task Manager，End all processes named ""Solidworks"" and restart Solidworks.Or restart your PC"
        SW文件夹Prod文件夹备份系统文件夹应不同 = "SW folder, Prod folder, backup system folder should be different"
        请添加No1 = "Please add the No.1 text box"
        请检查文件区分格式 = "Please check the File Type' format"
        请先处理失败文件 = "Please check the Failed files"
        请添加名称 = "Please check the Name"
        ' The parts are joined with vbCrLf. The doubled vbCrLf leaves one blank line before the
        ' list heading. The trailing vbCrLf means any file name appended to this text starts on
        ' its own line under "failed file List".
        Prod清单创建失败失败可能原因如下 = "The reason for the failure" & vbCrLf & "1.no DWG No." & vbCrLf & "2.The file name is missing a DWG No." & vbCrLf & "3.The file is not in the SW Folder" & vbCrLf & vbCrLf & "failed file List" & vbCrLf
        重复代号移除 = "The highlighted DWG No. indicates that there is a duplicate, and the duplicate DWG No. must be removed"
        预定义 = "Predefine"
        计算值 = "Results"
        请通过筛选输入Prod清单名称 = "Please Query and enter the Prodlist name"
        无子元件被选中提示 = "No subcomponents are selected, do you want to continue?"
        无子元件被选中是否将装配全部子元件保存为独立文件 = "No subcomponents are selected, Do you want to save all sub components of the assembly as separate files?"
        该部件为无附件记录 = "The parts have no attachments"
        请完成初始化过程 = "Please complete the initialization process. If this prompt repeatedly appears, please check if the current Windows account has administrator privileges and if UAC has been closed"
        当前文件路径是 = "The current file path is"
        本命令仅支持第3 = "This command only supports the use of the third or lower level part, please operate through the design tree"
        本命令仅支持SW2019及以上版本 = "This command only supports SW2019 or later"
        SW2018以下版本应谨慎使用 = "SW2018 and below versions will remove important attributes such as length, are you going to do this？"
        缩略图并未删除 = "The thumbnail has not been deleted, please note that due to Windows thread occupation, please use Open BackUP and delete it manually"
        备份文件并未删除 = "The backup files has not been deleted, please note that due to Windows thread occupation, please use Open BackUP and delete it manually"
        数量大于1的部件不可刷新 = "Parts with Qty greater than 1 are prohibited from refreshing"
        移动到Prod = "Moved to prod folder "
        件生产文件未经替换 = " pcs production files were not replaced"
        是否清除Prod存储库外原文件 = "Whether to clear the original files outside the Prod repository ?"
        移动了 = "Moved "
        替换了 = "Replaced "
        在SW文件同级目录发现生产文件 = "Found production documents (DWG, DXF, STEP, X_T, PDF) in the same level directory of the SW file. Would you like to move them to the Prod repository?"
        如果Prod存储库中已存在相同文件 = "If the same file already exists in the Prod repository, do you want to replace it?"
        仅装配下可添加数量属性 = "You can add Qty only under Assembly"
        属性中的数量逻辑不同于Prod中的数量将不同步变更应知悉 = "The Qty in the property, which is logically different from the Qty in Prod Sys, will not change synchronously, should be aware"
        不支持路径批处理赋予数量 = "The Qty in the property, which is logically different from the Qty in Prod Sys, will not change synchronously, should be aware"
        ' Inside a Visual Basic string literal a doubled quote stands for one quote character, so
        ' the user sees "Qty" in quotation marks. The same applies to the other texts here that
        ' quote a name, such as "Locked" and "FileType".
        Prodtools不建议添加属性数量 = "It is not recommended to add the attribute ""Qty"", Prod will automatically calculate and give the accurate quantity, and the distinguishing configuration is more reasonable, do you need to add?"
        请输入占位位数 = "Please input digit"
        ' ProdTool_文件名 repeats the Prod column text "FileName". ProdTool_TDO代号 is "TDO DWG No"
        ' with no trailing period, while 表字段_代号 and 代号 use "DWG No.". These values are therefore
        ' not equal as strings.
        ProdTool_装配名 = "AsmName"
        ProdTool_短日期 = "ShortDate"
        ProdTool_版本自定义 = "CustomVer"
        ProdTool_TDO项目名有扩展 = "TDOProjext"
        ProdTool_TDO项目名 = "TDOProjName"
        ProdTool_文件名 = "FileName"
        ProdTool_位限数 = "DigitNum"
        ProdTool_TDO代号 = "TDO DWG No"
        ProdTool_属性 = "Property"
        ProdTool_自定义 = "Custom"
        ProdTool_自然数 = "Number"
        ProdTool_层级 = "Level"
        ProdTool_组件标记 = "AsmMarker"
        ProdTool_零件标记 = "PartMarker"
        扩展 = "ext"
        工号 = "JobNo"
        部件序号 = "PartsNo"
        请勿重复使用 = "Do not reuse"
        特征字符 = "Key char"
        特征字符必填 = "Key char is required"
        必须包括自然数或TDO代号 = "In assembly, the SW design tree radio must include the natural number or TDO DWGNo"
        请20位以内 = "Please enter a number of up to 20 digits"
        已保存 = "Already saved"
        已清除 = "Already cleared"
        存在重复新名称 = "There are duplicate new names, please check for retry"
        UAC设置提示 = "If you see this prompt and have not obtained administrator privileges, please query the UAC user account control of Windows system"
        打包目标路径不为空提示 = "The SW folder path of the target project is not empty. If a file with the same name exists, it will cause packaging failure. If you choose Yes, it will be forcibly overwritten"
        文件占用无法清除 = "The file is in use and cannot be cleared"
        没有粉色待修改属性 = "No Pink Properties to modify，or this is Toolbox"
        属性修改完成前禁止排序 = "Prohibit sorting until property modification is completed"
        不可为空 = " cannot be empty"
        需要切割清单信息yesnocancel = "Need to Cutlist. Click ""Yes"" to convert the part into a welded part. Click ""No"" to output no property"
        需要切割清单信息yesno = "Need to Cutlist. Click ""Yes"" to convert the part into a welded part"
        本命令要求工程图与部件同名要求部件与工程图在同级目录下 = "This command requires the drawing to have the same name as the component, and requires the component to be in the same level directory as the drawing"
        没有多实体可以提取信息 = "No bodies‘information can use"
        批量模式将删除所有已经存在的同名工程图 = "Batch mode deletes all drawings with the same name that already exist"
        请完成切割清单属性修改再做输出 = "Please modify the properties of the Cutlist before output"

        文件名插入到Description = "0，FileName inserted into description"
        在零件中是否存在对应的切割清单项目名 = "Please check the current drawing sheet name, whether there is a corresponding cutlist item name in the part, if not, please manually modify the same and run it again"

        改写切割清单项目名不可修改其他 = "Rewrite the CutlistitemName, do not modify other contents, please reread it and run it again"
        设计树下的错误节点选择提示 = "Under the design tree, please select only parts or assembly nodes, and do not select features such as features, planes, solid folders, etc., as the multi-select operation will not be recognized"
        装配下暂不支持多选切割清单 = "Multi-select cutting lists are not supported under assembly"
        项目统计使用要求 = "Warning: If you are not involved in the modification of the name of the cut list item, the statistics of the green form will not be trusted"
        与SW文件同名的文件无需添加 = "Files with the same name as the SW file (without suffix) do not need to be added, and will be automatically imported into the database"
        请勿重复添加相同附件 = "Do not add the same attachment more than once"
        附件表还未加入SW系统表 = "Files with the same name as the SW file (without suffix) do not need to be added, and will be automatically imported into the database"
        请先做项目统计 = "Please do the project statistics first"
        统计状态不可使用 = "It cannot be used in statistics"
        属性名请勿包含冒号 = "PropName don't include colons"
        仅支持此路径下的文件 = "Only files in this path are supported"
        请检查是否有无后缀文件 = "Please check if there are any files without a suffix"
        同名工程图已更新 = "The drawing of the same name has been updated"
        路径批处理不支持添加数量 = "Adding quantities is not supported for route batching"
        不支持TDOF2重命名 = "The top assembly supports Rename, and does not support TDOF2 rename"
        属性管理器添加数量 = "Add the number that will affect the manager performance, please run it separately"
        打开失败 = "Failed to open document. Please check for issues such as file versions"
        存在非TDOcnv标准格式 = "Non-standard file formats exist and non-TDO (Code Name Version) formats are not supported"
        存在文件区分避让 = "FileType Avoid rule. The number of files that have been avoided is "
        只读文件被跳过 = "Read-only files are skipped "
        部分文件无法获取缩略图 = "Some files don't get thumbnails"
        请检查该文件切割清单属性因无法通过表达式提取属性值 = "Check the file cutlist properties, as the property values cannot be extracted by expressions"
        无焊件可输出 = "No Weldment can be outputted"
        不符合执行条件未执行 = "The current component does not meet the command operating conditions and has not been executed"
        请勿重复添加相同尺寸 = "Do Not add the same size more than once"
        必须给参数尺寸命名 = "The parameter dimensions must be named"
        无代号不可入库 = "No DWG No. cannot be put into storage"
        勾选 = "Check"
        尺寸名 = "DimName"
        尺寸值 = "DimValue"
        尺寸备注 = "DimDesc"
        主参 = "MainPram"
        缩略图 = "Picture"
        图片路径 = "PicturePath"
        仅允许数字 = "Only numbers are allowed"
        请检查邮件已输入的激活码长度不够 = "Only numbers are allowed"
        配置文件保存成功请重启软件 = "Configuration file saved successfully, please restart the software"
        如对顶级装配运行请取消选中 = "If running on a top-level assembly, uncheck it"
        应注意检查数量等属性 = "Attention should be paid to checking attributes such as quantity"
        代号属性将根据预设批量赋予 = "DWGNo. will be given in batches according to the preset"
        Prod刷新警告 = "The refresh action will be directly put into the warehouse, and it is only recommended as a follow-up operation to modify the list, if the table is not stored, it should be removed by right-clicking, and re-selected to add (please note the quantity field)"
        请选择切割清单项目对应文件名 = "Please select the CutlistitemFileName"
        切割清单项目名同名图纸不存在 = "A drawing with the same name as the CutListItemName does not exist"
        切割清单项目名同名图纸不存在提示 = "There are some drawings that do not exist in the CutlistItemName with the same name"
        工程图不存在提示 = "There are some drawing files that do not exist"
        部件不存在提示 = "There are some Parts files that do not exist"
        单机激活许可导入失败提示 = "Stand-alone activation license import failed, please ignore it for network users"
        用户信息导入失败提示 = "If the user information is not imported, please ignore the single-machine activation users who have not logged in to the network account"
        用户机器码ID导入失败提示 = "If the user machine code ID fails to be imported, please ignore it if it does not affect the use"
        许可证明文件内容行0 = "Run the command ""getmac"" in Windows Command Prompt, you will get the following result"
        许可证明文件内容行1 = "Run the command ""Wmic cpu get processorid"" in Windows Command Prompt, you will get the following result"
        许可证明文件内容行2 = "If you get different results, it means that this license file is for a different machine code"

        机器码获取存在问题 = "There is a problem with TDO running on this computer, please send an email to support@vendor.example"
        统计表 = "Statistics"
        属性调整表 = "Properties adjustment table"
        无切割清单可统计 = "There is no Cutlist that can be used for statistics"
        请先完成切割清单格式化 = "Please complete the CutlistFormat first"
        属性集群 = "Property clusters"
        正确的低版本部件引用使用提示 = "Tips：" & vbCrLf & "If the assembly has been saved before using this command, and the referenced part is from an earlier version of SW, then the part has been upgraded to the current SW version." & vbCrLf & "The correct operation in referencing an earlier version of the part should be to use this command first without doing assembly saving"
        没有待修复黄色标记部件 = "There are no yellow-marked parts that need to be fixed"
        备份部件将全部设置为只读知悉 = "Backup components will be set to read-only, please be aware"
        应知悉当前设定为组队模式 = "It should be noted that the current configuration file is set to team mode, and initialization cannot fully define the initial presets"
        发现Prod中存在上述旧版文件是否覆盖 = "Found the above old version files in the Prod folder. Do you want to overwrite them"
        是否删除根目录输出文件 = "Whether to delete the output files in the root directory"
        请仅使用本命令导出模板 = "Please use this command only to export the template as an import file. Missing columns, multiple columns, any tampering with non-cell values, cannot be imported"
        选型加速Excel模板 = "CompSelSpeedupExcelTemp"
        紧固件Excel模板 = "FastenersExcelTemp"
        输入有误请重新输入 = "You have made a mistake, please re-enter it"
        请输入下单邮件地址 = "Please enter your email address to place your order"
        默认配置名 = "Default"
        文件区分 = "File Type"
        版本 = "Ver"
        配置 = "Configuration Name"
        表面积 = "SurfaceArea"
        创建时间 = "Created Date"
        最终保存 = "Last Saved Date"
        设计者 = "DRAWN"
        制图者 = "CHKD"
        公司 = "Co.,Ltd."
        网站 = "HomePage"
        素材 = "Raw"
        工艺 = "Process"
        喷涂 = "Paint"
        设变幅度 = "Variation"
        项目名 = "Project Name"
        物料号 = "Raw No."
        外购 = "Purchase"
        来源 = "Source"
        购入价 = "Price"
        型号 = "Specs"
        包装 = "Wrapping"

        部件分类 = "Parts Type"
        代号 = "DWG No."
        名称 = "TITLE"
        绘图日期 = "Created Date"
        制式 = "Metrics"
        修订 = "Revision"
        公制 = "Metric"
        密度 = "Density"
        体积 = "Volume"
        文件名 = "File Name"
        文件夹名 = "Folder Name"
        数量 = "Qty"
        评估值_更名用 = "ResolvedValueForRename"
        文件名的中文字符_添加用 = "FileName's ZHchar_ForAdd"
        切割清单项目名 = "CutlistitemName"
        请选择有效行后重新执行 = "Please select the row and run it again"
        系统属性不可删除 = "System properties cannot be deleted"

        边界框长度 = "Bounding Box Length"
        边界框宽度 = "Bounding Box Width"
        钣金厚度 = "Sheet Metal Thickness"
        边界框区域 = "Bounding Box Area"
        边界框区域空白 = "Bounding Box Area-Blank"
        切割长度外部 = "Cutting Length-Outer"
        切割长度内部 = "Cutting Length-Inner"
        切除 = "Cut Outs"
        折弯 = "Bends"
        折弯系数 = "Bend Allowance"
        材料 = "Material"
        质量 = "Mass"
        长度 = "Length"
        总质量 = "TOTAL Mass"
        小计质量 = "Subtotal Mass"
        小计长度 = "Subtotal Length"
        总长 = "TOTAL Length"
        同项目名 = "Same ProjName"
        切割清单项目对应文件名 = "CutlistitemFileName"
        零件数量 = "Parts Qty"
        同名切割清单项目总数 = "Item Qty"
        说明 = "Description"
        折弯半径 = "Bend Radius"
        表面处理 = "Surface Treatment"
        ' The hyphenated form follows the pattern of "Bounding Box Area-Blank" and "Cutting
        ' Length-Outer" above. The block from 下料长 to 折弯数 repeats, one by one, the values from
        ' 边界框长度, 边界框宽度, 钣金厚度, 边界框区域, 边界框区域空白, 切割长度外部, 切割长度内部, 切除 and 折弯. A wording change must be
        ' made in both places for the pairs to stay equal.
        Cost总成本 = "Cost-TotalCost"
        切割清单注解 = "CutlistAnnotations"
        材质未指定 = "Material <not specified>"
        按加工 = "<As Machined>"
        按焊接 = "<As Welded>"
        成本 = "Cost"
        焊件数量 = "Bodys"
        下料长 = "Bounding Box Length"
        下料宽 = "Bounding Box Width"
        钣金厚 = "Sheet Metal Thickness"
        下料面积 = "Bounding Box Area"
        实面积 = "Bounding Box Area-Blank"
        外切长 = "Cutting Length-Outer"
        内切长 = "Cutting Length-Inner"
        内切数 = "Cut Outs"
        折弯数 = "Bends"

        当前文件为装配类型提示 = "The current file is assembly. Are you sure that the filetype does not use assembly? "
        当前文件为零件类型提示 = "The current file is Part. Are you sure that the filetype use assembly? "
        仅支持装配与零件 = "Only support assembly and part"
        仅支持零件与工程图 = "Only support Part and Drawing "
        仅支持装配与工程图 = "Only support assembly and Drawing"
        仅支持装配 = "Only support assembly"
        仅支持工程图 = "Only support Drawing"
        仅支持TDO创建三视图多实体输出的工程图中的实体图纸 = "Only support TDO'Create three views, Bodies drawings in Part drawings"
        仅支持零件 = "Only support Part"
        该路径不存在 = "The path does not exist "
        属性名 = "Property name"
        新名称 = "New name"
        属性值 = "Property values"
        请输入属性名 = "Please enter the property name, if you do not need the row, right-click to remove it"
        属性名与新名均须输入 = "Both property name and new name must be entered, if you do not need the row, right-click to remove it"
        ' The version limits in these two messages, and in the SW2019 and SW2018 texts above,
        ' exist only as literal text. Changing the supported range elsewhere does not update them.
        SW2015及以后版本才有Treehouse = "Treehouse is available only in SW2015 and later version"
        SWTDO不支持SW2016以下版本 = "SW2015 or below is not supported by TDO, we recommend SW2019 and above"
        路径必选 = "Path is mandatory"
        是否包含下级路径为必选 = "The inclusion of a sub path is mandatory"
        请选择导出类型 = "Select the export type"

        工作区部件序号项目序号已锁定 = "Workspace, parts number, project number are locked"
        未锁定请使用系统初始化 = "Unlocked, you need to use system initialization"

        请使用智能更名或取号系统更名 = "Please use the Smart Rename or Get number system to change name"
        格式合法 = "Format is legal"
        请选择待编辑的项目打包或另存 = "Select the project path to package or saveas the current active parts"
        当前项目路径是 = "The current project SW folder path is "
        点此可将部件打包至 = "Clink here, the parts can be packaged to"
        ' This is the same text as 项目卡标题 but held in its own field. The Enterprise name is
        ' likewise repeated in 项目卡标题企业版 and SWTDO企业版.
        SWTDO = "SWTDO"
        初始化步骤 = "Tools-SWTDO Int-Initialize"
        模板文件有缺失 = "The Document templates file is missing"
        请检查以下文件是否丢失 = "The following files have been lost, please fix them"
        模板文件完整 = "Document templates file complete"
        检测数据库 = "Tools - SWTDO Int - Data Control"
        修复完成 = "OK"
        提示已处于工作区 = "Current parts is in the workspace "

        检测数据库提示 = "Data Control - Tools - Data Initialize"
        件虚拟部件不受支持 = " Virtual Components are not supported"
        件压缩或轻量化部件不受支持 = " Suppressed Components are not supported"
        件Toolbox不受支持 = " Toolbox Components are not supported"
        件非sw文件不受支持 = " Not SWFile are not supported"
        星等轴测 = "*Isometric"
        星前视 = "*Front"
        清单关键字务必请添加 = "Be sure to add the list keyword"
        要求代号属性唯一 = "The DWG No. is empty, please right click to open the corresponding component, add the DWG No., and ensure that it is unique in the database (Try command Property Format), and re-enter the database. "
        要求文件名具有代号 = "The file name should contain DWG No., please right click to open the corresponding parts and then try Smart Rename or Get number system rename, and then re-store"
        要求部件要在工作区 = "Current Parts path is not saved in the 1.CAD, please store it in 1.CAD and then re-store"
        更新了 = "Updated "
        条Prod生产清单数据 = " piece Prod system data. "
        条Part部件数据 = " piece Parts system data"
        提示没有项目目录没有Prod = "If there is no Prod, please check whether the project directory has been created in the Get number system, if not, please check the [onlineHP]"
        SW类型文件不可添加 = "SW files cannot be added and can only be read by the system"
        代号不可为空 = "DWG No. Cannot be empty, please add DWG No."
        部件标签 = "Parts Marker"
        请输入标签名称 = "Please enter a Parts Marker"
        标签已存在 = "The Parts Marker already exists"
        标签未输入或不存在 = "Parts Marker is not entered or does not exist"
        请输入变更说明 = "Please enter the modificated content"
        不可使用以下符号 = "The following symbols are not available"
        请添加文件再执行 = "Please add files before run"
        请选择执行命令 = "Please select command to run "
        请选择路径 = "Please select a path"
        不支持该方法 = "This method is not supported"
        请输入名称 = "Please enter a name"
        请先选择工具 = "Please select the tool first"
        请检查工具路径是否存在 = "Please check wether the tool path exists"
        应用对象必须 = "The Applis is mandatory, please view the onlineHP"
        请选择类型 = "Please select type"
        仅记录不上传 = "Macros directory, the file already exists, only record, not upload"
        文件已复制到 = "The file has been copied to"
        可路径批处理的宏命令 = "Applis of path batch macro command is mandatory, please view onlineHP"
        不可路径批处理的宏 = "For Macro command that cannot be path-batched should be cleared of Applis"
        指定宏文件不存在 = "The specified macro file does not exist"
        宏运行说明行1 = "The tool type is ""SWP"" macro command, depending on the operation of Solidworks, should ensure"
        宏运行说明行2 = "1, SW has been started"
        宏运行说明行3 = "2, the SWP command, can run normally under SW"
        宏运行说明行4 = "3. SW is in the environment where macro command can run normally (part, drawing, assembly)"
        宏运行说明行5 = "For more instructions, please refer to onlineHP"
        本程序无反病毒防护功能 = "This program has no anti-virus function, if it is non-SW macro files, you have to make sure the tool is secure."
        警告 = "Warning"
        请在SW中完成文件部署 = "Please complete Document templates setup in SW,Tools - SWTDO Int - Initialize"
        执行路径不存在 = "The execution path does not exist"
        路径批处理完成 = "The path batch is OK."
        零件图 = "Part"
        装配图 = "Assembly"
        工程图 = "Drawing"
        零件和装配 = "Part and Assembly"
        请先输入网址名称 = "Please enter a name first, such as ""Wikipedia"""
        请输入网址如 = "Please enter the URL like""https://docs.vendor.example"""
        关键字务必请输入 = "Keywords is mandatory."
        未找到该文件或记录 = "The file was not found"
        Prod系统的文件导出工具要求文件夹提示 = "The Production File Export tool of the Prod system only supports the export of production files stored in the Prod folder and the same name as the SW file"
        请选择孔面 = "Select the hole face and avoid other geometric elements such as points, lines, or design tree nodes"
        请先启动SW = "Please start SW first"
        请先启动SW并打开零件或装配 = "Please start SW first and open parts"
        SW仅支持装配另存装配 = "Assembly can only be saved as assembly type"
        本命令仅支持零件或装配另存 = "This command only supports part or assembly to SaveAs"
        升版仅添加版本属性其他属性将保持原值 = "The upgrade only adds Ver property, and the other properties will remain the original value "
        仅标准格式文件支持升版更名 = "Only formatted file supports upgrade and rename,Please use Smart Rename to upgrade again"
        升级版本文件名将不被修改应知悉 = "Upgrade file will not be changed"
        请输入文件名 = "Please enter name"
        仅支持单选 = "Only radio selection is supported"
        是要对当前装配运行吗 = "Do you want to modify the current assembly? No child parts are selected"
        文件区分的输入要求 = "Please enter the format as "" type+|+initials "", such as "" Machining|M"""
        成品 = "Assembly"
        组件 = "Unit"
        采购 = "Buy"
        钣金 = "SM"
        加工 = "Machining"
        焊接 = "Weld"
        注塑 = "Moulding"
        压铸 = "Casting"
        打印 = "Print3d"
        示意 = "Template"
        通用 = "Genera"
        电气 = "Electric"
        气路 = "Circuit diagram"
        共享 = "Share"
        仿真 = "Simulation"
        必须包括部件序号 = "Must include the PartsNo"
        紧固件 = "fasteners"
        通过 = "passed"
        不过 = "Failed"
        获取尺寸参数失败 = "Failed to get dimension parameters"
        件部件选中失败 = " parts cannot be selected"
        重复添加的部件被跳过 = "Duplicate added parts are skipped"
        请录入完整主参 = "Please enter the complete main parameters"
        网络账户权限与当前TDO软件版本不匹配 = "If the network account permission does not match the current TDO software version, please contact customer service to modify the permission or use the corresponding TDO version"
        还未配置网络请完成数据库网络后再次尝试 = "If you have not configured the network, please complete the MandN try again"
        未选中单元格 = "Cells are not selected"
        存在重复的 = "Duplicate added parts are skipped"
        应先执行前一步校验 = "The previous check should be performed first"
        禁止修改SW系统专属名词 = "It is forbidden to modify the terms specific to the SW system"
        请先配置网络 = "Please configure the network first ，If the configuration is complete, the database file should also be checked for existence and initialization"
        方程尺寸所在部件不存在或被压缩无法校验 = "The part where the equation size is located does not exist, or is compressed and cannot be verified"
        不存在该部件 = "The part does not exist"
        压缩实例中被警告部件已存在于参数部件表必须移除 = "Duplicate added parts are skipped"
        运算完成 = "The operation is complete"
        未经运算 = "Not calculated"
        应用 = "Useit"
        运算 = "Computing"
        请输入管理密码 = "Please enter the administrative password"
        密码 = "Password"
        请再次输入密码 = "Please enter your password again"
        Excel中无内容或与本装配并不配对 = "There is no content in Excel or is not paired with this assembly"
        没有已参数化部件 = "There are no parameterized parts"
        参数化系统Dgv列头_配置 = "Conf"
        参数化系统Dgv列头_多配置实例 = "MultiConfInstance"
        参数化系统Dgv列头_顶级路径 = "TopPath"
        输入1为压缩输入0为解压 = "Enter 1 for compression and 0 for decompression"
        输入不一致请重新输入 = "If the input is inconsistent, please re-enter it"
        根类目文件夹名 = "RootClass folder name"
        数学表达式URL = "https://www.vendor.example/8351.html"
        在线视频URL = "https://docs.vendor.example/onlinevideo/"
        在线文档URL = "https://docs.vendor.example/onlinehp/"
        更新说明URL = "https://www.forum.example/forum-150-1.html"
        数模商城URL = "https://docs.vendor.example/cadshop/"
        外挂市场URL = "https://docs.vendor.example/pluginmarket/"
        外挂系统在线文档URL = "https://docs.vendor.example/onlinehp"
        版本对比URL = "https://docs.vendor.example/compare-editions/"
        组队取号URL = "https://www.vendor.example/8574.html"

        取号在线文档URL = "https://docs.vendor.example/onlinehp"
        安装升级注意事项在线文档URL = "https://docs.vendor.example/onlinehp"
        数据后台在线文档URL = "https://docs.vendor.example/onlinehp"
        初始化操作在线文档URL = "https://docs.vendor.example/onlinehp#int"
        机械锁不可修改在线文档URL = "https://docs.vendor.example/onlinehp#workspace"
        属性管理器在线文档URL = "https://docs.vendor.example/onlinehp"
        环境自检在线文档URL = "https://docs.vendor.example/onlinehp"
        其他在线文档URL = "https://docs.vendor.example/onlinehp"
        备份系统在线文档URL = "https://docs.vendor.example/onlinehp"
        部件系统在线文档URL = "https://docs.vendor.example/onlinehp"
        ' Most help-link fields hold one page address. Some add a section after #, and several
        ' fields share the same section. Each field is its own literal, so moving one topic means
        ' editing every field that points to it.
        Prod在线文档URL = "https://docs.vendor.example/onlinehp"
        路径批处理在线文档URL = "https://docs.vendor.example/onlinehp"
        购买URL = "https://docs.vendor.example"
        升级下载TDO1URL = "https://docs.vendor.example"
        升级下载TDO2URL = "https://docs.vendor.example"
        升级下载TDO3URL = "https://docs.vendor.example"
        建议URL = "https://www.forum.example/forum.php?mod=post&action=newthread&fid=150&extra=&cedit=yes"
        拓展包URL = "https://docs.vendor.example/pluginmarket/"
        什么叫单机激活URL = "https://www.forum.example/thread-11549-1-1.html"
        公告URL = "https://docs.vendor.example/onlinehp/"
        AI_kimi_URL = "https://kimi.ai"

        智能更名输出结果URL = "https://docs.vendor.example/onlinehp#smartrename"
        创建三视图在线文档URL = "https://docs.vendor.example/onlinehp#smartrename"
        集成式与接口式的区别URL = "https://docs.vendor.example/onlinehp#smartrename"
        ' This field and its neighbours, from 智能更名输出结果URL to 实体清单在线文档URL, hold the same address
        ' and section. Giving one topic its own section means editing that field alone.
        TDO辞典URL = "https://docs.vendor.example/onlinehp#smartrename"
        实体清单在线文档URL = "https://docs.vendor.example/onlinehp#smartrename"

        安装包URL = "https://docs.vendor.example/download/swtdo-system/"
        服务器列表URL = "https://www.forum.example/thread-11501-1-1.html"

        共享类库在线文档URL = "https://www.vendor.example/tag/sharedlibrary"
        圆孔统计在线文档URL = "https://www.vendor.example/exportsystem2022/help#yuankongtongji"
        组队模块在线文档URL = "https://www.vendor.example/8586.html"


        批处理PDF与DWG导出 = "0,PDF and DWG Export"
        批处理替换图框 = "1,Drawing frames replace"
        批处理工程图绘图标准 = "2,Drafting Standards"
        批处理引用修复 = "3,Ref Repair"
        批处理智能更名 = "0,Smart Rename"
        批处理保存STEP = "1,STEP(214) Save"
        批处理钣金展开 = "2,SM FlatPattern"
        批处理部件入库 = "3,Parts Datainset"
        批处理钣金排版工程图 = "4,Sheet metal composing"
        批处理部件绘图标准 = "5,Parts Standards"
        批处理部件缩略图 = "6,Parts Thumbnail"


        获取主板SN编码出错 = "Error in obtaining motherboard SN code"
        获取CPUID出错 = "Error in obtaining CPUID"
        请查看操作引导 = "Please refer to the operation guide"
        请先保存数据来源到 = "Please save the data source first"
        本地配置文件备份缺失 = "Local configuration file backup is missing"

        代号7元素序列必须包含工号 = "Code 7 element sequence, must include job number"
        请先填写参数行 = "Please fill in the parameter line first"
        描述 = "description"
        请选择类目 = "Please select category"
        记录类 = "Record class"
        文件类 = "Document class"
        圆孔规格数量必须添加 = "Circular holes, specifications, and quantities must be added"
        请输入数量 = "Please enter the quantity"
        请输入一个大于0的整数 = "Please enter an integer greater than 0"
        输入错误 = "Input error"
        SW系统清单与附件清单存在重复请移除重复再试 = "SW list, there are duplicates with attachment list, please remove duplicates and try again"

        已导出文件数量是 = "The number of exported files is "
        请从取号系统的设置中修改到单机取号否则应配置好服务器 = "Please modify the settings of the numbering system to single machine numbering, otherwise, the server should be configured properly"
        查不到订单信息的联络方式将不做处理 = "If you have forgotten your password, please check your email. If you need TDO customer service assistance, please only use the order email or contact the e-commerce company directly, and the contact information of the order will not be processed"
        您已超过最大下载次数限制 = "You have exceeded the maximum download limit"
        注册成功您的手机验证码也是SWTDO登录密码 = "Registration successful, your mobile verification code is also the SWTDO login password"
        秒后重新发送 = " seconds after, resend"
        获取验证码 = "Obtain verification code"
        验证码不合法 = "The verification code is invalid"
        邮箱地址不合法 = "Email address is invalid"
        手机号码不合法 = "The phone number is illegal"
        防火墙为何报警URL = "https://www.forum.example/thread-11700-1-1.html"
        验证码也是TDO登录密码 = "The verification code is also the TDO login password"
        选型加速 = "Asy Autom"
        ' The guide text that follows is built from lines joined with vbCrLf, with leading spaces
        ' for indentation. It ends with a slash rule and a final vbCrLf, so any text appended
        ' after it starts on a new line.
        SWTDO安装引导文件名 = "SWTDO Installation guide"

        安装引导文本 = "1. Setup. exe is an installation file" & vbCrLf & "   Modify installation path:" & vbCrLf & "      C:\PrisavexTech\SWTDO SYSTEM\" & vbCrLf & "   Change to" & vbCrLf & "      D:\PrisavexTech\SWTDO SYSTEM\" & vbCrLf & "   (or other non system disks)" & vbCrLf & "2. Start SW, guide and activate - single machine registration or account login" & vbCrLf & "   Special Reminder: After obtaining a local activation code or network account, SW system initialization is still required for normal application. Start SW Tools SWTDO Initialization System Initialization" & vbCrLf & "////////////////////////////////////////" & vbCrLf

    End Sub
End Class
