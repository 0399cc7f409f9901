Partial Public Class Language_en
    Inherits Language_zh

    ''' <summary>
    ''' 请明日再试
    ''' </summary>
    Public Overrides Property 请明日再试 As String = "Please try again tomorrow."

    ''' <summary>
    ''' 请重启
    ''' </summary>
    Public Overrides Property 请重启 As String = "Restart"

    ''' <summary>
    ''' 请重启软件
    ''' </summary>
    Public Overrides Property 请重启软件 As String = "Please restart the software"

    ''' <summary>
    ''' 月付订单无法注册当前计算机
    ''' </summary>
    Public Overrides Property 月付订单无法注册当前计算机 As String = "Monthly fee order cannot register the current computer."

    ''' <summary>
    ''' 发现新版本
    ''' </summary>
    Public Overrides Property 发现新版本 As String = "New version detected."

    ''' <summary>
    ''' 许可验证失败
    ''' </summary>
    Public Overrides Property 许可验证失败 As String = "License verification failed."

    ''' <summary>
    ''' 原始密码不能为空
    ''' </summary>
    Public Overrides Property 原始密码不能为空 As String = "The original password cannot be empty."

    ''' <summary>
    ''' 新密码不能为空
    ''' </summary>
    Public Overrides Property 新密码不能为空 As String = "New password cannot be empty"

    ''' <summary>
    ''' 两次密码输入不一致
    ''' </summary>
    Public Overrides Property 两次密码输入不一致 As String = "Two password entries are inconsistent"

    ''' <summary>
    ''' 注册成功
    ''' </summary>
    Public Overrides Property 注册成功 As String = "Registration is successful"

    ''' <summary>
    ''' 注册失败
    ''' </summary>
    Public Overrides Property 注册失败 As String = "Registration failed"

    ''' <summary>
    ''' 请重新登陆
    ''' </summary>
    Public Overrides Property 请重新登陆 As String = "Please log back in"

    ''' <summary>
    ''' 请勿重复
    ''' </summary>
    Public Overrides Property 请勿重复 As String = "Please do not repeat"

    ''' <summary>
    ''' 项目卡标题
    ''' </summary>
    Public Overrides Property 项目卡标题 As String = "Open source project system"

    ''' <summary>
    ''' 项目卡标题企业版
    ''' </summary>
    Public Overrides Property 项目卡标题企业版 As String = "Open source project system-Enterprise"

    ''' <summary>
    ''' 快捷取号
    ''' </summary>
    Public Overrides Property 快捷取号 As String = "Quick Take Number"

    ''' <summary>
    ''' 快捷取号说明
    ''' </summary>
    Public Overrides Property 快捷取号说明 As String = "To quickly obtain the order of parts in the working area after their assembly"

    ''' <summary>
    ''' 随机着色
    ''' </summary>
    Public Overrides Property 随机着色 As String = "Randomly color"

    ''' <summary>
    ''' 随机着色说明
    ''' </summary>
    Public Overrides Property 随机着色说明 As String = "Random coloring of faces or bodies of parts for easy delineation"

    ''' <summary>
    ''' 部件加速
    ''' </summary>
    Public Overrides Property 部件加速 As String = "component acceleration"

    ''' <summary>
    ''' 部件加速说明
    ''' </summary>
    Public Overrides Property 部件加速说明 As String = "Improving the commonality of components"

    ''' <summary>
    ''' 工程图输出
    ''' </summary>
    Public Overrides Property 工程图输出 As String = "Engineering drawing output"

    ''' <summary>
    ''' 工程图输出说明
    ''' </summary>
    Public Overrides Property 工程图输出说明 As String = "One click switch to print and output drawings"

    ''' <summary>
    ''' 创建三视图
    ''' </summary>
    Public Overrides Property 创建三视图 As String = "Create three views"

    ''' <summary>
    ''' 创建三视图说明
    ''' </summary>
    Public Overrides Property 创建三视图说明 As String = "Optimizing the creation of three views"

    ''' <summary>
    ''' 钣金输出
    ''' </summary>
    Public Overrides Property 钣金输出 As String = "Sheet metal output"

    ''' <summary>
    ''' 钣金输出说明
    ''' </summary>
    Public Overrides Property 钣金输出说明 As String = "One click switch to output flat or drawing of sheet metal parts"

    ''' <summary>
    ''' 数模输出
    ''' </summary>
    Public Overrides Property 数模输出 As String = "digital modeling output"

    ''' <summary>
    ''' 数模输出说明
    ''' </summary>
    Public Overrides Property 数模输出说明 As String = "One click switch to drawing and material indication"

    ''' <summary>
    ''' 部件系统
    ''' </summary>
    Public Overrides Property 部件系统 As String = "component system"

    ''' <summary>
    ''' 部件系统说明
    ''' </summary>
    Public Overrides Property 部件系统说明 As String = "Component relationship and interface management"

    ''' <summary>
    ''' Prod中心
    ''' </summary>
    Public Overrides Property Prod中心 As String = "Prod center"

    ''' <summary>
    ''' Prod中心说明
    ''' </summary>
    Public Overrides Property Prod中心说明 As String = "Operational support for production documents"

    ''' <summary>
    ''' 备份系统
    ''' </summary>
    Public Overrides Property 备份系统 As String = "Backup system"

    ''' <summary>
    ''' 备份系统说明
    ''' </summary>
    Public Overrides Property 备份系统说明 As String = "Backup recovery control"

    ''' <summary>
    ''' 替换图框
    ''' </summary>
    Public Overrides Property 替换图框 As String = "replace frame"

    ''' <summary>
    ''' 替换图框说明
    ''' </summary>
    Public Overrides Property 替换图框说明 As String = "Replace multiple blank drawings with frames with one click"

    ''' <summary>
    ''' 绘图标准
    ''' </summary>
    Public Overrides Property 绘图标准 As String = "drawing standard"

    ''' <summary>
    ''' 绘图标准说明
    ''' </summary>
    Public Overrides Property 绘图标准说明 As String = "Drawing content and layout standardization"

    ''' <summary>
    ''' 属性管理器
    ''' </summary>
    Public Overrides Property 属性管理器 As String = "Attribute Manager"

    ''' <summary>
    ''' 属性管理器说明
    ''' </summary>
    Public Overrides Property 属性管理器说明 As String = "Smart Selection of Software Attribute Tags"

    ''' <summary>
    ''' 属性格式化
    ''' </summary>
    Public Overrides Property 属性格式化 As String = "attribute formatting"

    ''' <summary>
    ''' 属性格式化说明
    ''' </summary>
    Public Overrides Property 属性格式化说明 As String = "Equipping parts with unified attributes"

    ''' <summary>
    ''' 代号序列化
    ''' </summary>
    Public Overrides Property 代号序列化 As String = "model encoding"

    ''' <summary>
    ''' 代号序列化说明
    ''' </summary>
    Public Overrides Property 代号序列化说明 As String = "Part naming, serialization, and standardization of codes"

    ''' <summary>
    ''' 自动更名
    ''' </summary>
    Public Overrides Property 自动更名 As String = "Automatic renaming"

    ''' <summary>
    ''' 自动更名说明
    ''' </summary>
    Public Overrides Property 自动更名说明 As String = "File name batch regulation renaming"

    ''' <summary>
    ''' 取号系统
    ''' </summary>
    Public Overrides Property 取号系统 As String = "Pick-up system"

    ''' <summary>
    ''' 取号系统说明
    ''' </summary>
    Public Overrides Property 取号系统说明 As String = "Intelligent management of serial numbers"

    ''' <summary>
    ''' 外挂系统
    ''' </summary>
    Public Overrides Property 外挂系统 As String = "Plugin system"

    ''' <summary>
    ''' 外挂系统说明
    ''' </summary>
    Public Overrides Property 外挂系统说明 As String = "Plug in registration with SW menu"

    ''' <summary>
    ''' 打开路径
    ''' </summary>
    Public Overrides Property 打开路径 As String = "Open Path"

    ''' <summary>
    ''' 打开路径说明
    ''' </summary>
    Public Overrides Property 打开路径说明 As String = "Open file storage path for modification"

    ''' <summary>
    ''' 路径批处理
    ''' </summary>
    Public Overrides Property 路径批处理 As String = "Path batch processing"

    ''' <summary>
    ''' 路径批处理说明
    ''' </summary>
    Public Overrides Property 路径批处理说明 As String = "Batch import, export, and modify files from specified directories"

    ''' <summary>
    ''' 环境自检
    ''' </summary>
    Public Overrides Property 环境自检 As String = "Environmental Self Test"

    ''' <summary>
    ''' 环境自检说明
    ''' </summary>
    Public Overrides Property 环境自检说明 As String = "Network, database, and documentation detection"

    ''' <summary>
    ''' 引用修复
    ''' </summary>
    Public Overrides Property 引用修复 As String = "Reference repair"

    ''' <summary>
    ''' 引用修复说明
    ''' </summary>
    Public Overrides Property 引用修复说明 As String = "Incompatibility between different versions of SW"

    ''' <summary>
    ''' 智能AI
    ''' </summary>
    Public Overrides Property 智能AI As String = "Intelligent AI"

    ''' <summary>
    ''' 智能AI说明
    ''' </summary>
    Public Overrides Property 智能AI说明 As String = "To assist designers in improving work efficiency"

    ''' <summary>
    ''' 数模商城
    ''' </summary>
    Public Overrides Property 数模商城 As String = "Digital Mode Mall"

    ''' <summary>
    ''' 数模商城说明
    ''' </summary>
    Public Overrides Property 数模商城说明 As String = "Obtaining standard information for industry parts"

    ''' <summary>
    ''' 产品预设
    ''' </summary>
    Public Overrides Property 产品预设 As String = "Product preset"

    ''' <summary>
    ''' 产品预设说明
    ''' </summary>
    Public Overrides Property 产品预设说明 As String = "Pre configured process codes and attribute values"

    ''' <summary>
    ''' 文件集标记
    ''' </summary>
    Public Overrides Property 文件集标记 As String = "File Set Tag"

    ''' <summary>
    ''' 文件集标记说明
    ''' </summary>
    Public Overrides Property 文件集标记说明 As String = "Variable name matching import"

    ''' <summary>
    ''' 前端生成
    ''' </summary>
    Public Overrides Property 前端生成 As String = "Front end generation"

    ''' <summary>
    ''' 前端生成说明
    ''' </summary>
    Public Overrides Property 前端生成说明 As String = "tool with its client node"

    ''' <summary>
    ''' 参数化关系式说明
    ''' </summary>
    Public Overrides Property 参数化关系式说明 As String = "Parameterized Relationship Expression"

    ''' <summary>
    ''' 指导与激活
    ''' </summary>
    Public Overrides Property 指导与激活 As String = "Guidance and Activation"

    ''' <summary>
    ''' 指导与激活说明
    ''' </summary>
    Public Overrides Property 指导与激活说明 As String = "Usage Guidelines and Component Registration"

    ''' <summary>
    ''' 检入
    ''' </summary>
    Public Overrides Property 检入 As String = "check in"

    ''' <summary>
    ''' 检入说明
    ''' </summary>
    Public Overrides Property 检入说明 As String = "A critical part of the check-in and check-out system"

    ''' <summary>
    ''' 检出
    ''' </summary>
    Public Overrides Property 检出 As String = "Checkout"

    ''' <summary>
    ''' 检出说明
    ''' </summary>
    Public Overrides Property 检出说明 As String = "Enabling file reuse as part of type libraries"

    ''' <summary>
    ''' 类库
    ''' </summary>
    Public Overrides Property 类库 As String = "Class library"

    ''' <summary>
    ''' 类库说明
    ''' </summary>
    Public Overrides Property 类库说明 As String = "Visual management of model resources"

    ''' <summary>
    ''' 实体清单
    ''' </summary>
    Public Overrides Property 实体清单 As String = "Entity List"

    ''' <summary>
    ''' 实体清单说明
    ''' </summary>
    Public Overrides Property 实体清单说明 As String = "Part attributes and component name overview"

    ''' <summary>
    ''' 记事本
    ''' </summary>
    Public Overrides Property 记事本 As String = "Notepad"

    ''' <summary>
    ''' 记事本说明
    ''' </summary>
    Public Overrides Property 记事本说明 As String = "User customized note functionality"

    ''' <summary>
    ''' SWTDO初始化
    ''' </summary>
    Public Overrides Property SWTDO初始化 As String = "SWTDO initialization"

    ''' <summary>
    ''' SWTDO企业版
    ''' </summary>
    Public Overrides Property SWTDO企业版 As String = "SWTDO Enterprise Edition"

    ''' <summary>
    ''' SWTDO数据库网络
    ''' </summary>
    Public Overrides Property SWTDO数据库网络 As String = "SWTDO Database Network"

    ''' <summary>
    ''' 数据库网络
    ''' </summary>
    Public Overrides Property 数据库网络 As String = "Database Network"

    ''' <summary>
    ''' 数据库网络说明
    ''' </summary>
    Public Overrides Property 数据库网络说明 As String = "Integrate TDO Database network connection configuration"

    ''' <summary>
    ''' 模块注册
    ''' </summary>
    Public Overrides Property 模块注册 As String = "Module registration"

    ''' <summary>
    ''' 模块注册说明
    ''' </summary>
    Public Overrides Property 模块注册说明 As String = "Details of module registration and deactivation and template files"

    ''' <summary>
    ''' 系统初始化
    ''' </summary>
    Public Overrides Property 系统初始化 As String = "System initialization"

    ''' <summary>
    ''' 系统初始化说明
    ''' </summary>
    Public Overrides Property 系统初始化说明 As String = "Deployment and initialization of single machine systems"

    ''' <summary>
    ''' 数据后台
    ''' </summary>
    Public Overrides Property 数据后台 As String = "Data Backstage"

    ''' <summary>
    ''' 数据后台说明
    ''' </summary>
    Public Overrides Property 数据后台说明 As String = "Statistics and summary of part files"

    ''' <summary>
    ''' 圆孔统计
    ''' </summary>
    Public Overrides Property 圆孔统计 As String = "Circular hole statistics"

    ''' <summary>
    ''' 圆孔统计说明
    ''' </summary>
    Public Overrides Property 圆孔统计说明 As String = "Model internal size statistics"

    ''' <summary>
    ''' 注册
    ''' </summary>
    Public Overrides Property 注册 As String = "register"

    ''' <summary>
    ''' 提示
    ''' </summary>
    Public Overrides Property 提示 As String = "hint"

    ''' <summary>
    ''' 本命令仅适用于装配和零件
    ''' </summary>
    Public Overrides Property 本命令仅适用于装配和零件 As String = "This command is only applicable to assembly and parts"

    ''' <summary>
    ''' 本命令仅适用于装配
    ''' </summary>
    Public Overrides Property 本命令仅适用于装配 As String = "This command is only suitable for assembly"

    ''' <summary>
    ''' 完成
    ''' </summary>
    Public Overrides Property 完成 As String = "Finish"

    ''' <summary>
    ''' 零件
    ''' </summary>
    Public Overrides Property 零件 As String = "Part"

    ''' <summary>
    ''' 已写入剪贴板
    ''' </summary>
    Public Overrides Property 已写入剪贴板 As String = "Written to clipboard"

    ''' <summary>
    ''' 属性格式化对工程图说明
    ''' </summary>
    Public Overrides Property 属性格式化对工程图说明 As String = "Initialization of Bom table, cutting list and attributes of part file"

    ''' <summary>
    ''' 如属性已存在值是否保留原值
    ''' </summary>
    Public Overrides Property 如属性已存在值是否保留原值 As String = "If the attributes already have values, should they be retained"

    ''' <summary>
    ''' 格式优先原则
    ''' </summary>
    Public Overrides Property 格式优先原则 As String = "Format Priority Principle"

    ''' <summary>
    ''' 注意
    ''' </summary>
    Public Overrides Property 注意 As String = "Attention"

    ''' <summary>
    ''' 文件占用提示行1
    ''' </summary>
    Public Overrides Property 文件占用提示行1 As String = "The file cannot be read, but it cannot be modified, as it may be opened by another program."

    ''' <summary>
    ''' 文件占用提示行2
    ''' </summary>
    Public Overrides Property 文件占用提示行2 As String = "Please try closing and renaming again."

    ''' <summary>
    ''' 更名失败提示行0
    ''' </summary>
    Public Overrides Property 更名失败提示行0 As String = "Abnormal circumstances when renaming for a period of time"

    ''' <summary>
    ''' 更名失败提示行1
    ''' </summary>
    Public Overrides Property 更名失败提示行1 As String = "Part failed, prohibited the program exception"

    ''' <summary>
    ''' 更名失败提示行2
    ''' </summary>
    Public Overrides Property 更名失败提示行2 As String = "Disclaimer"

    ''' <summary>
    ''' 更名失败提示行3
    ''' </summary>
    Public Overrides Property 更名失败提示行3 As String = "1. The documents are open"

    ''' <summary>
    ''' 更名失败提示行4
    ''' </summary>
    Public Overrides Property 更名失败提示行4 As String = "2. Abnormal renaming occurs when the CPU is running at full capacity for an extended period of time"

    ''' <summary>
    ''' 更名失败提示行5
    ''' </summary>
    Public Overrides Property 更名失败提示行5 As String = "3. The document lacks its original name"

    ''' <summary>
    ''' 更名失败提示行6
    ''' </summary>
    Public Overrides Property 更名失败提示行6 As String = "4. Operating between different computers"

    ''' <summary>
    ''' 属性修改失败提示行0
    ''' </summary>
    Public Overrides Property 属性修改失败提示行0 As String = "Attribute modification failed. Possible reasons include:"

    ''' <summary>
    ''' 属性修改失败提示行1
    ''' </summary>
    Public Overrides Property 属性修改失败提示行1 As String = "1. The value of the property in the model cannot override input (such as the name of the circular hole)."

    ''' <summary>
    ''' 本命令仅适用于工程图环境
    ''' </summary>
    Public Overrides Property 本命令仅适用于工程图环境 As String = "This command is only applicable to engineering graphics environments"

    ''' <summary>
    ''' 无工程图
    ''' </summary>
    Public Overrides Property 无工程图 As String = "No engineering drawings"

    ''' <summary>
    ''' 请校验模板完整性
    ''' </summary>
    Public Overrides Property 请校验模板完整性 As String = "Please verify template integrity"

    ''' <summary>
    ''' 当前项目的SW文件夹路径不存在
    ''' </summary>
    Public Overrides Property 当前项目的SW文件夹路径不存在 As String = "The SW folder path for the current project does not exist"

    ''' <summary>
    ''' 要关闭其他文档吗
    ''' </summary>
    Public Overrides Property 要关闭其他文档吗 As String = "Should the other documents be closed"

    ''' <summary>
    ''' 必须关闭所有文档才可执行
    ''' </summary>
    Public Overrides Property 必须关闭所有文档才可执行 As String = "All documents must be closed before execution is possible"

    ''' <summary>
    ''' ISsheet判断
    ''' </summary>
    Public Overrides Property ISsheet判断 As String = "ISsheet judgment"

    ''' <summary>
    ''' 用钣金厚度属性判断是否钣金的判断词
    ''' </summary>
    Public Overrides Property 用钣金厚度属性判断是否钣金的判断词 As String = "Judgment words for determining whether a sheet is made of sheet thickness attributes"

    ''' <summary>
    ''' 网络连接性DNS失败服务器证书验证或超时等问题造成的网络认证失败
    ''' </summary>
    Public Overrides Property 网络连接性DNS失败服务器证书验证或超时等问题造成的网络认证失败 As String = "Network connectivity, DNS failure, server certificate verification, or timeout issues cause network authentication failures"

    ''' <summary>
    ''' 当前项目文件夹内存在只读文件
    ''' </summary>
    Public Overrides Property 当前项目文件夹内存在只读文件 As String = "There are read-only files in the current project folder"

    ''' <summary>
    ''' 服务器接口无效
    ''' </summary>
    Public Overrides Property 服务器接口无效 As String = "Server interface is invalid."

    ''' <summary>
    ''' 零件多实体着色提示
    ''' </summary>
    Public Overrides Property 零件多实体着色提示 As String = "Part multi entity coloring prompt"

    ''' <summary>
    ''' SW设计库路径
    ''' </summary>
    Public Overrides Property SW设计库路径 As String = "Solidworks design library path"

    ''' <summary>
    ''' OneFile路径
    ''' </summary>
    Public Overrides Property OneFile路径 As String = "OneFile path"

    ''' <summary>
    ''' 设计库零件路径
    ''' </summary>
    Public Overrides Property 设计库零件路径 As String = "Design Library Part Path"

    ''' <summary>
    ''' 设计库装配路径
    ''' </summary>
    Public Overrides Property 设计库装配路径 As String = "Design Library Assembly Path"

    ''' <summary>
    ''' 设计库A4P路径
    ''' </summary>
    Public Overrides Property 设计库A4P路径 As String = "Design Library A4P Path"

    ''' <summary>
    ''' 设计库w文件模板路径
    ''' </summary>
    Public Overrides Property 设计库w文件模板路径 As String = "Design Library File Template Path"

    ''' <summary>
    ''' 设计库BOM路径
    ''' </summary>
    Public Overrides Property 设计库BOM路径 As String = "Design Library BOM Path"

    ''' <summary>
    ''' 设计库自定义属性文件路径
    ''' </summary>
    Public Overrides Property 设计库自定义属性文件路径 As String = "Design library custom attribute file path"

    ''' <summary>
    ''' 设计库h绘图标准路径
    ''' </summary>
    Public Overrides Property 设计库h绘图标准路径 As String = "Design Library Drawing Standard Path"

    ''' <summary>
    ''' 设计库h宏路径
    ''' </summary>
    Public Overrides Property 设计库h宏路径 As String = "Design Library Macro Path"

    ''' <summary>
    ''' 设计库c材质库路径
    ''' </summary>
    Public Overrides Property 设计库c材质库路径 As String = "Design Library Material Library Path"

    ''' <summary>
    ''' 设计库t图纸格式路径
    ''' </summary>
    Public Overrides Property 设计库t图纸格式路径 As String = "Design Library Drawing Format Path"

    ''' <summary>
    ''' 设计库h焊件切割清单路径
    ''' </summary>
    Public Overrides Property 设计库h焊件切割清单路径 As String = "Design Library Welded Cutting List Path"

    ''' <summary>
    ''' 设计库x修订表路径
    ''' </summary>
    Public Overrides Property 设计库x修订表路径 As String = "Design Library Revision Table Path"

    ''' <summary>
    ''' 设计库k草图块路径
    ''' </summary>
    Public Overrides Property 设计库k草图块路径 As String = "Design Library Sketch Block Path"

    ''' <summary>
    ''' 设计库y颜色样块路径
    ''' </summary>
    Public Overrides Property 设计库y颜色样块路径 As String = "Design Library Color Sample Block Path"

    ''' <summary>
    ''' 设计库w自定义外观路径
    ''' </summary>
    Public Overrides Property 设计库w自定义外观路径 As String = "Design Library Custom Appearance Path"

    ''' <summary>
    ''' 设计库r设计日志路径
    ''' </summary>
    Public Overrides Property 设计库r设计日志路径 As String = "Design Library Design Log Path"

    ''' <summary>
    ''' 设计库s设计库路径
    ''' </summary>
    Public Overrides Property 设计库s设计库路径 As String = "Design Library Design Library Path"

    ''' <summary>
    ''' 设计库c常用尺寸路径
    ''' </summary>
    Public Overrides Property 设计库c常用尺寸路径 As String = "Design Library Common Dimension Path"

    ''' <summary>
    ''' 设计库h焊件轮廓路径
    ''' </summary>
    Public Overrides Property 设计库h焊件轮廓路径 As String = "Design Library Welding Profile Path"

    ''' <summary>
    ''' 设计库z自定义属性文件路径
    ''' </summary>
    Public Overrides Property 设计库z自定义属性文件路径 As String = "Design Library Custom Attribute File Path"

    ''' <summary>
    ''' 设计库c冲孔表路径
    ''' </summary>
    Public Overrides Property 设计库c冲孔表路径 As String = "Design Library Punching Table Path"

    ''' <summary>
    ''' 设计库DWG映射路径
    ''' </summary>
    Public Overrides Property 设计库DWG映射路径 As String = "Design Library DWG Mapping Path"

    ''' <summary>
    ''' 设计库DWG库路径
    ''' </summary>
    Public Overrides Property 设计库DWG库路径 As String = "Design Library DWG Library Path"

    ''' <summary>
    ''' 设计库S设置复制路径
    ''' </summary>
    Public Overrides Property 设计库S设置复制路径 As String = "Design Library Setting Copy Path"

    ''' <summary>
    ''' 设计库w外挂路径
    ''' </summary>
    Public Overrides Property 设计库w外挂路径 As String = "Design Library External Attachment Path"

    ''' <summary>
    ''' 设计库b钣金折弯系数表路径
    ''' </summary>
    Public Overrides Property 设计库b钣金折弯系数表路径 As String = "Design Library Sheet Metal Bending Coefficient Table Path"

    ''' <summary>
    ''' Resources路径
    ''' </summary>
    Public Overrides Property Resources路径 As String = "Resources path"

    ''' <summary>
    ''' Resources自定义属性文件夹路径
    ''' </summary>
    Public Overrides Property Resources自定义属性文件夹路径 As String = "Resources Custom Property Folder Path Label"

    ''' <summary>
    ''' 项目路径报价单
    ''' </summary>
    Public Overrides Property 项目路径报价单 As String = "Project Path Quotation"

    ''' <summary>
    ''' 项目路径开发资料
    ''' </summary>
    Public Overrides Property 项目路径开发资料 As String = "Project Path Development Data"

    ''' <summary>
    ''' 项目路径照片
    ''' </summary>
    Public Overrides Property 项目路径照片 As String = "Project Path Photography"

    ''' <summary>
    ''' 项目路径设计参考
    ''' </summary>
    Public Overrides Property 项目路径设计参考 As String = "Project path design reference"

    ''' <summary>
    ''' 项目路径其他文件
    ''' </summary>
    Public Overrides Property 项目路径其他文件 As String = "Project Path Other Files"

    ''' <summary>
    ''' 项目路径报告
    ''' </summary>
    Public Overrides Property 项目路径报告 As String = "Project Path Report"

    ''' <summary>
    ''' 项目路径专利
    ''' </summary>
    Public Overrides Property 项目路径专利 As String = "Project Path Patent"

    ''' <summary>
    ''' DWG映射模板文件路径
    ''' </summary>
    Public Overrides Property DWG映射模板文件路径 As String = "DWG mapping template file path"

    ''' <summary>
    ''' 零件DOT模板文件路径
    ''' </summary>
    Public Overrides Property 零件DOT模板文件路径 As String = "零件DOT模板文件路径"

    ''' <summary>
    ''' 装配体DOT模板文件路径
    ''' </summary>
    Public Overrides Property 装配体DOT模板文件路径 As String = "装配体DOT模板文件路径"

    ''' <summary>
    ''' 修订表模板文件路径
    ''' </summary>
    Public Overrides Property 修订表模板文件路径 As String = "修订表模板文件路径"

    ''' <summary>
    ''' MEzbw_工程图属性模板模板文件路径
    ''' </summary>
    Public Overrides Property MEzbw_工程图属性模板模板文件路径 As String = "MEzbw_工程图属性模板模板文件路径"

    ''' <summary>
    ''' MEzbw_焊件属性模板模板文件路径
    ''' </summary>
    Public Overrides Property MEzbw_焊件属性模板模板文件路径 As String = "MEzbw_焊件属性模板模板文件路径"

    ''' <summary>
    ''' MEzbw_零件属性模板模板文件路径
    ''' </summary>
    Public Overrides Property MEzbw_零件属性模板模板文件路径 As String = "MEzbw_零件属性模板模板文件路径"

    ''' <summary>
    ''' MEzbw_装配体属性模板模板文件路径
    ''' </summary>
    Public Overrides Property MEzbw_装配体属性模板模板文件路径 As String = "MEzbw_装配体属性模板模板文件路径"

    ''' <summary>
    ''' 绘图标准模板文件路径
    ''' </summary>
    Public Overrides Property 绘图标准模板文件路径 As String = "绘图标准模板文件路径"

    ''' <summary>
    ''' Part标准模板文件路径
    ''' </summary>
    Public Overrides Property Part标准模板文件路径 As String = "Part标准模板文件路径"

    ''' <summary>
    ''' 全方程BOM表模板文件路径
    ''' </summary>
    Public Overrides Property 全方程BOM表模板文件路径 As String = "全方程BOM表模板文件路径"

    ''' <summary>
    ''' 去质量参数全方程BOM表模板文件路径
    ''' </summary>
    Public Overrides Property 去质量参数全方程BOM表模板文件路径 As String = "去质量参数全方程BOM表模板文件路径"

    ''' <summary>
    ''' 折弯系数BOM表模板文件路径
    ''' </summary>
    Public Overrides Property 折弯系数表模板文件路径 As String = "折弯系数BOM表模板文件路径"

    ''' <summary>
    ''' 冲孔表模板文件路径
    ''' </summary>
    Public Overrides Property 冲孔表模板文件路径 As String = "冲孔表模板文件路径"

    ''' <summary>
    ''' 混合实体全参数切割清单模板文件路径
    ''' </summary>
    Public Overrides Property 混合实体全参数切割清单模板文件路径 As String = "混合实体全参数切割清单模板文件路径"

    ''' <summary>
    ''' 打包提示行1
    ''' </summary>
    Public Overrides Property 打包提示行1 As String = "Help-Packing line 1"

    ''' <summary>
    ''' 打包提示行2
    ''' </summary>
    Public Overrides Property 打包提示行2 As String = "Help-Packing line 2"

    ''' <summary>
    ''' 没有活动文档
    ''' </summary>
    Public Overrides Property 没有活动文档 As String = "No active documents"

    ''' <summary>
    ''' 提示保存
    ''' </summary>
    Public Overrides Property 提示保存 As String = "Give a hint to save."

    ''' <summary>
    ''' 已打包到
    ''' </summary>
    Public Overrides Property 已打包到 As String = "Packed to"

    ''' <summary>
    ''' SW系统设置完成
    ''' </summary>
    Public Overrides Property SW系统设置完成 As String = "SW system settings completed"

    ''' <summary>
    ''' 的配置
    ''' </summary>
    Public Overrides Property 的配置 As String = "Configuration of"

    ''' <summary>
    ''' 缺失代号无法入库
    ''' </summary>
    Public Overrides Property 缺失代号无法入库 As String = "Missing code cannot be stored in the warehouse"

    ''' <summary>
    ''' 文件名yyyyMMddHHmmss
    ''' </summary>
    Public Overrides Property 文件名yyyyMMddHHmmss As String = "Filename, yyyyMMddHHmmss"

    ''' <summary>
    ''' 数据库yyyyMMddHHmmss
    ''' </summary>
    Public Overrides Property 数据库yyyyMMddHHmmss As String = "Database, yyyyMMddHHmmss"

    ''' <summary>
    ''' 短日期yyyyMMdd
    ''' </summary>
    Public Overrides Property 短日期yyyyMMdd As String = "Short Date (yyyy-MM-Dd)"

    ''' <summary>
    ''' 邮件地址填写错误将无法接收登录密码
    ''' </summary>
    Public Overrides Property 邮件地址填写错误将无法接收登录密码 As String = "The email address is incorrect and will not be able to receive the login password"

    ''' <summary>
    ''' 如无误请确定
    ''' </summary>
    Public Overrides Property 如无误请确定 As String = "If correct, please confirm"

    ''' <summary>
    ''' 邮件单号下单途径出错将造机器码错误应细致检查
    ''' </summary>
    Public Overrides Property 邮件单号下单途径出错将造机器码错误应细致检查 As String = "If the email order number and order source are incorrect, the machine code will be incorrect, so it should be carefully checked."

    ''' <summary>
    ''' 如新增模块注册
    ''' </summary>
    Public Overrides Property 如新增模块注册 As String = "If adding module registration"

    ''' <summary>
    ''' 提示激活
    ''' </summary>
    Public Overrides Property 提示激活 As String = "Prompt Activation"

    ''' <summary>
    ''' 提示使用Datacontrol激活
    ''' </summary>
    Public Overrides Property 提示使用Datacontrol激活 As String = "prompt to activation with DataControl's machine code"

    ''' <summary>
    ''' 当前版本
    ''' </summary>
    Public Overrides Property 当前版本 As String = "current version"

    ''' <summary>
    ''' 断网提示
    ''' </summary>
    Public Overrides Property 断网提示 As String = "Network disconnection alert"

    ''' <summary>
    ''' 全新安装准备
    ''' </summary>
    Public Overrides Property 全新安装准备 As String = "Full Install Preparation"

    ''' <summary>
    ''' 请选择支付途径和输入订单号及下单邮件
    ''' </summary>
    Public Overrides Property 请选择支付途径和输入订单号及下单邮件 As String = "Please select a payment method and enter the order number and order email"

    ''' <summary>
    ''' 接下来请于windows控制面板卸载本软
    ''' </summary>
    Public Overrides Property 接下来请于windows控制面板卸载本软 As String = "Next, please uninstall this software in the Windows Control Panel"

    ''' <summary>
    ''' 请先选择原项目路径
    ''' </summary>
    Public Overrides Property 请先选择原项目路径 As String = "Please select the original project path first"

    ''' <summary>
    ''' 新旧路径必选
    ''' </summary>
    Public Overrides Property 新旧路径必选 As String = "Both new and old paths must be selected"

    ''' <summary>
    ''' 对SW的文件引用机制不够了解
    ''' </summary>
    Public Overrides Property 对SW的文件引用机制不够了解 As String = "Not familiar enough with SW file reference mechanism"

    ''' <summary>
    ''' 已退出
    ''' </summary>
    Public Overrides Property 已退出 As String = "Left"

    ''' <summary>
    ''' 登录成功
    ''' </summary>
    Public Overrides Property 登录成功 As String = "Login Success"

    ''' <summary>
    ''' 登录失败
    ''' </summary>
    Public Overrides Property 登录失败 As String = "Login failure"

    ''' <summary>
    ''' 注销设备失败
    ''' </summary>
    Public Overrides Property 注销设备失败 As String = "Log out of device failed"

    ''' <summary>
    ''' 无生产文件导出请检查生产文件是否存放于Prod
    ''' </summary>
    Public Overrides Property 无生产文件导出请检查生产文件是否存放于Prod As String = "0 production files can be exported. Please check if the production files are stored in Prod"

    ''' <summary>
    ''' 如修改安装路径
    ''' </summary>
    Public Overrides Property 如修改安装路径 As String = "If you modify the installation path to the original SWTDO directory"

    ''' <summary>
    ''' 数据后台不支持缩略图导出
    ''' </summary>
    Public Overrides Property 数据后台不支持缩略图导出 As String = "Data backend does not support thumbnail export"

    ''' <summary>
    ''' 实际导出文件数量为
    ''' </summary>
    Public Overrides Property 实际导出文件数量为 As String = "The actual number of exported files is 0"

    ''' <summary>
    ''' 实际导出文件数量为2
    ''' </summary>
    Public Overrides Property 实际导出文件数量为2 As String = "The actual number of exported files is 0, of which the system file is 0."

    ''' <summary>
    ''' 实际导出文件数量为3
    ''' </summary>
    Public Overrides Property 实际导出文件数量为3 As String = "The actual number of exported files is 0, of which the system file is 0, the production file is 0, and the attachment is 0"

    ''' <summary>
    ''' 实际导出文件数量为4
    ''' </summary>
    Public Overrides Property 实际导出文件数量为4 As String = "The actual number of exported files is 0, of which the system file is 0, the production file is 0, the attachment is 0, and the three-dimensional view is 0."

    ''' <summary>
    ''' 邮件发送成功
    ''' </summary>
    Public Overrides Property 邮件发送成功 As String = "Email sent successfully"

    ''' <summary>
    ''' 邮件发送失败
    ''' </summary>
    Public Overrides Property 邮件发送失败 As String = "Mail sending failed"

    ''' <summary>
    ''' 请先登录网络账号
    ''' </summary>
    Public Overrides Property 请先登录网络账号 As String = "Please login to the network account first"

    ''' <summary>
    ''' 请输入问题或意见
    ''' </summary>
    Public Overrides Property 请输入问题或意见 As String = "Please enter questions or comments"

    ''' <summary>
    ''' 单机激活已完成请勿重复激活
    ''' </summary>
    Public Overrides Property 单机激活已完成请勿重复激活 As String = "Single machine activation is complete, please do not reactivate"

    ''' <summary>
    ''' 退出
    ''' </summary>
    Public Overrides Property 退出 As String = "Exit"

    ''' <summary>
    ''' 刹车
    ''' </summary>
    Public Overrides Property 刹车 As String = "Brake"

    ''' <summary>
    ''' 批处理已强制中断
    ''' </summary>
    Public Overrides Property 批处理已强制中断 As String = "Batch processing has been forcibly terminated"

    ''' <summary>
    ''' 左键刹车右键菜单
    ''' </summary>
    Public Overrides Property 左键刹车右键菜单 As String = "Left click to brake, right click on the menu"

    ''' <summary>
    ''' 自动备份运行中
    ''' </summary>
    Public Overrides Property 自动备份运行中 As String = "Automatic Backup Running in Progress"

    ''' <summary>
    ''' 外挂表字段_名称
    ''' </summary>
    Public Overrides Property 外挂表字段_名称 As String = "Plugin_name"

    ''' <summary>
    ''' 外挂表字段_对象
    ''' </summary>
    Public Overrides Property 外挂表字段_对象 As String = "Plugin_Apply"

    ''' <summary>
    ''' 外挂表字段_工具分类
    ''' </summary>
    Public Overrides Property 外挂表字段_工具分类 As String = "Plugin_category"

    ''' <summary>
    ''' 外挂表字段_模块名
    ''' </summary>
    Public Overrides Property 外挂表字段_模块名 As String = "Plugin_Module"

    ''' <summary>
    ''' 外挂表字段_说明
    ''' </summary>
    Public Overrides Property 外挂表字段_说明 As String = "Plugin_remark"

    ''' <summary>
    ''' 外挂表字段_工具路径
    ''' </summary>
    Public Overrides Property 外挂表字段_工具路径 As String = "Plugin_path"

    ''' <summary>
    ''' 外挂表字段_类型
    ''' </summary>
    Public Overrides Property 外挂表字段_类型 As String = "Plugin_Type"

    ''' <summary>
    ''' Prod表字段_清单名称
    ''' </summary>
    Public Overrides Property Prod表字段_清单名称 As String = "Prod_Name"

    ''' <summary>
    ''' 表字段_代号
    ''' </summary>
    Public Overrides Property 表字段_代号 As String = "code"

    ''' <summary>
    ''' 表字段_名称
    ''' </summary>
    Public Overrides Property 表字段_名称 As String = "name"

    ''' <summary>
    ''' Prod表字段_版本
    ''' </summary>
    Public Overrides Property Prod表字段_版本 As String = "version"

    ''' <summary>
    ''' Prod表字段_数量
    ''' </summary>
    Public Overrides Property Prod表字段_数量 As String = "Quantity"

    ''' <summary>
    ''' Prod表字段_设计者
    ''' </summary>
    Public Overrides Property Prod表字段_设计者 As String = "designer"

    ''' <summary>
    ''' Prod表字段_文件区分
    ''' </summary>
    Public Overrides Property Prod表字段_文件区分 As String = "Status"

    ''' <summary>
    ''' 表字段_部件分类
    ''' </summary>
    Public Overrides Property 表字段_部件分类 As String = "category"

    ''' <summary>
    ''' Prod表字段_来源
    ''' </summary>
    Public Overrides Property Prod表字段_来源 As String = "Source"

    ''' <summary>
    ''' Prod表字段_扩展名
    ''' </summary>
    Public Overrides Property Prod表字段_扩展名 As String = "Ext"

    ''' <summary>
    ''' Prod表字段_标记
    ''' </summary>
    Public Overrides Property Prod表字段_标记 As String = "Tag"

    ''' <summary>
    ''' 表字段_配置
    ''' </summary>
    Public Overrides Property 表字段_配置 As String = "config"

    ''' <summary>
    ''' Prod表字段_文件名
    ''' </summary>
    Public Overrides Property Prod表字段_文件名 As String = "file"

    ''' <summary>
    ''' Prod表字段_路径
    ''' </summary>
    Public Overrides Property Prod表字段_路径 As String = "Path"

    ''' <summary>
    ''' Prod表字段_工艺
    ''' </summary>
    Public Overrides Property Prod表字段_工艺 As String = "technology"

    ''' <summary>
    ''' Prod表字段_喷涂
    ''' </summary>
    Public Overrides Property Prod表字段_喷涂 As String = "Vector"

    ''' <summary>
    ''' Prod表字段_型号
    ''' </summary>
    Public Overrides Property Prod表字段_型号 As String = "spec"

    ''' <summary>
    ''' Prod表字段_素材
    ''' </summary>
    Public Overrides Property Prod表字段_素材 As String = "Material"

    ''' <summary>
    ''' Prod表字段_质量
    ''' </summary>
    Public Overrides Property Prod表字段_质量 As String = "Quality"

    ''' <summary>
    ''' Prod表字段_表面积
    ''' </summary>
    Public Overrides Property Prod表字段_表面积 As String = "Area"

    ''' <summary>
    ''' 置顶展开面
    ''' </summary>
    Public Overrides Property 置顶展开面 As String = "Top Review Window"

    ''' <summary>
    ''' 已钉住
    ''' </summary>
    Public Overrides Property 已钉住 As String = "already Keep the Review Window always on top"

    ''' <summary>
    ''' 已悬浮
    ''' </summary>
    Public Overrides Property 已悬浮 As String = "already topped"

    ''' <summary>
    ''' Part表字段_更新时间
    ''' </summary>
    Public Overrides Property Part表字段_更新时间 As String = "UpdateTime"

    ''' <summary>
    ''' Part表字段_备用1
    ''' </summary>
    Public Overrides Property Part表字段_备用1 As String = "Spare1"

    ''' <summary>
    ''' Part表字段_参数串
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
    Public Overrides Property 文件区分 As String = "File Category"

    ''' <summary>
    ''' 版本
    ''' </summary>
    Public Overrides Property 版本 As String = "Version"

    ''' <summary>
    ''' 配置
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
    Public Overrides Property 请选择路径 As String = "please select the path."

    ''' <summary>
    ''' 不支持该方法
    ''' </summary>
    Public Overrides Property 不支持该方法 As String = "This method is not supported."

    ''' <summary>
    ''' 请输入名称
    ''' </summary>
    Public Overrides Property 请输入名称 As String = "Please enter your name and save."

    ''' <summary>
    ''' 请先选择工具
    ''' </summary>
    Public Overrides Property 请先选择工具 As String = "Please select the tool first."

    ''' <summary>
    ''' 请检查工具路径是否存在
    ''' </summary>
    Public Overrides Property 请检查工具路径是否存在 As String = "Please check if the tool path exists."

    ''' <summary>
    ''' 应用对象必须
    ''' </summary>
    Public Overrides Property 应用对象必须 As String = "The application object is required."

    ''' <summary>
    ''' 请选择类型
    ''' </summary>
    Public Overrides Property 请选择类型 As String = "请选择类型"

    ''' <summary>
    ''' 仅记录不上传
    ''' </summary>
    Public Overrides Property 仅记录不上传 As String = "Only records, not uploads."

    ''' <summary>
    ''' 文件已复制到
    ''' </summary>
    Public Overrides Property 文件已复制到 As String = "The file has been copied to the clipboard"

    ''' <summary>
    ''' 可路径批处理的宏命令
    ''' </summary>
    Public Overrides Property 可路径批处理的宏命令 As String = "Macros can be used for path batch processing."

    ''' <summary>
    ''' 不可路径批处理的宏
    ''' </summary>
    Public Overrides Property 不可路径批处理的宏 As String = "Macros cannot be used for path batch processing."

    ''' <summary>
    ''' 指定宏文件不存在
    ''' </summary>
    Public Overrides Property 指定宏文件不存在 As String = "The specified macro file does not exist."

    ''' <summary>
    ''' 宏运行说明行1
    ''' </summary>
    Public Overrides Property 宏运行说明行1 As String = "Please complete the specified entry in the drawing macro."

    ''' <summary>
    ''' 宏运行说明行2
    ''' </summary>
    Public Overrides Property 宏运行说明行2 As String = "Please ensure that the saved position is still within the scope of the working area of the study document, otherwise the macro may reassign the benchmark absolute position and cannot ensure that the relative position is correct."

    ''' <summary>
    ''' 宏运行说明行3
    ''' </summary>
    Public Overrides Property 宏运行说明行3 As String = "It is recommended that you filter the rules for renaming in this macro based on specialized processes."

    ''' <summary>
    ''' 宏运行说明行4
    ''' </summary>
    Public Overrides Property 宏运行说明行4 As String = "Before execution, it is strongly recommended to quit SW in order to avoid unknown parameter effects and trouble. DON'T USE HISTORUICAL RESOURCES!"

    ''' <summary>
    ''' 宏运行说明行5
    ''' </summary>
    Public Overrides Property 宏运行说明行5 As String = "It is recommended to rebuild the part before saving."

    ''' <summary>
    ''' 本程序无反病毒防护功能
    ''' </summary>
    Public Overrides Property 本程序无反病毒防护功能 As String = "This program has no anti-virus protection function."

    ''' <summary>
    ''' 警告
    ''' </summary>
    Public Overrides Property 警告 As String = "Warning------"

    ''' <summary>
    ''' 请在SW中完成文件部署
    ''' </summary>
    Public Overrides Property 请在SW中完成文件部署 As String = "Please deploy the file in SW."

    ''' <summary>
    ''' 执行路径不存在
    ''' </summary>
    Public Overrides Property 执行路径不存在 As String = "Execution path does not exist."

    ''' <summary>
    ''' 路径批处理完成
    ''' </summary>
    Public Overrides Property 路径批处理完成 As String = "Path batch processing complete."

    ''' <summary>
    ''' 零件图
    ''' </summary>
    Public Overrides Property 零件图 As String = "Part Drawing"

    ''' <summary>
    ''' 装配图
    ''' </summary>
    Public Overrides Property 装配图 As String = "Assembly Drawing"

    ''' <summary>
    ''' 工程图
    ''' </summary>
    Public Overrides Property 工程图 As String = "Engineering Drawing"

    ''' <summary>
    ''' 零件和装配
    ''' </summary>
    Public Overrides Property 零件和装配 As String = "Components and assembly"

    ''' <summary>
    ''' 请先输入网址名称
    ''' </summary>
    Public Overrides Property 请先输入网址名称 As String = "Please enter the website name first."

    ''' <summary>
    ''' 请输入网址如
    ''' </summary>
    Public Overrides Property 请输入网址如 As String = "Please enter the URL."

    ''' <summary>
    ''' 关键字务必请输入
    ''' </summary>
    Public Overrides Property 关键字务必请输入 As String = "Please enter the keyword."

    ''' <summary>
    ''' 未找到该文件或记录
    ''' </summary>
    Public Overrides Property 未找到该文件或记录 As String = "The file or record was not found."

    ''' <summary>
    ''' Prod系统的文件导出工具要求文件夹提示
    ''' </summary>
    Public Overrides Property Prod系统的文件导出工具要求文件夹提示 As String = "The file export tool requires folder prompts in the ProdTools system."

    ''' <summary>
    ''' 请选择孔面
    ''' </summary>
    Public Overrides Property 请选择孔面 As String = "Please select the hole surface."

    ''' <summary>
    ''' 请先启动SW
    ''' </summary>
    Public Overrides Property 请先启动SW As String = "Please start SW first."

    ''' <summary>
    ''' 请先启动SW并打开零件或装配
    ''' </summary>
    Public Overrides Property 请先启动SW并打开零件或装配 As String = "Please start SW first and open the parts or assembly."

    ''' <summary>
    ''' SW仅支持装配另存装配
    ''' </summary>
    Public Overrides Property SW仅支持装配另存装配 As String = "SW only supports assembly to save as assembly."

    ''' <summary>
    ''' 本命令仅支持零件或装配另存
    ''' </summary>
    Public Overrides Property 本命令仅支持零件或装配另存 As String = "This command only supports part or assembly to save as."

    ''' <summary>
    ''' 升版仅添加版本属性其他属性将保持原值
    ''' </summary>
    Public Overrides Property 升版仅添加版本属性其他属性将保持原值 As String = "Only the version attribute is added for the upgraded version, other attributes will remain unchanged."

    ''' <summary>
    ''' 仅标准格式文件支持升版更名
    ''' </summary>
    Public Overrides Property 仅标准格式文件支持升版更名 As String = "Only standard format files support version upgrade and name change."

    ''' <summary>
    ''' 升版不可能不升级文件名请检查是否属于标准格式文件
    ''' </summary>
    Public Overrides Property 升级版本文件名将不被修改应知悉 As String = "It is impossible to upgrade without changing the filename. Please check if it belongs to a standard format file."

    ''' <summary>
    ''' 请输入文件名
    ''' </summary>
    Public Overrides Property 请输入文件名 As String = "Please enter a file name."

    ''' <summary>
    ''' 仅支持单选
    ''' </summary>
    Public Overrides Property 仅支持单选 As String = "Only single selection is supported."

    ''' <summary>
    ''' 是要对当前装配运行吗
    ''' </summary>
    Public Overrides Property 是要对当前装配运行吗 As String = "Do you want to run this command for the current assembly?"

    ''' <summary>
    ''' 文件区分的输入要求
    ''' </summary>
    Public Overrides Property 文件区分的输入要求 As String = "File distinguishes input requirements."

    ''' <summary>
    ''' 成品
    ''' </summary>
    Public Overrides Property 成品 As String = "Products"

    ''' <summary>
    ''' 组件
    ''' </summary>
    Public Overrides Property 组件 As String = "Assembly"

    ''' <summary>
    ''' 采购
    ''' </summary>
    Public Overrides Property 采购 As String = "Purchase"

    ''' <summary>
    ''' 钣金
    ''' </summary>
    Public Overrides Property 钣金 As String = "Sheet metal"

    ''' <summary>
    ''' 加工
    ''' </summary>
    Public Overrides Property 加工 As String = "Processing"

    ''' <summary>
    ''' 焊接
    ''' </summary>
    Public Overrides Property 焊接 As String = "Welding"

    ''' <summary>
    ''' 注塑
    ''' </summary>
    Public Overrides Property 注塑 As String = "Injection molding"

    ''' <summary>
    ''' 压铸
    ''' </summary>
    Public Overrides Property 压铸 As String = "Die casting"

    ''' <summary>
    ''' 打印
    ''' </summary>
    Public Overrides Property 打印 As String = "Printing"

    ''' <summary>
    ''' 示意
    ''' </summary>
    Public Overrides Property 示意 As String = "Schematic"

    ''' <summary>
    ''' 通用
    ''' </summary>
    Public Overrides Property 通用 As String = "Universal"

    ''' <summary>
    ''' 电气
    ''' </summary>
    Public Overrides Property 电气 As String = "Electrical"

    ''' <summary>
    ''' 气路
    ''' </summary>
    Public Overrides Property 气路 As String = "Pneumatic circuit"

    ''' <summary>
    ''' 共享
    ''' </summary>
    Public Overrides Property 共享 As String = "Shared"

    ''' <summary>
    ''' 仿真
    ''' </summary>
    Public Overrides Property 仿真 As String = "Simulation"

    ''' <summary>
    ''' 必须包括部件序号
    ''' </summary>
    Public Overrides Property 必须包括部件序号 As String = "Must include part serial number."

    ''' <summary>
    ''' 紧固件
    ''' </summary>
    Public Overrides Property 紧固件 As String = "Fastener"

    ''' <summary>
    ''' 通过
    ''' </summary>
    Public Overrides Property 通过 As String = "Pass"

    ''' <summary>
    ''' 不过
    ''' </summary>
    Public Overrides Property 不过 As String = "Fail"

    ''' <summary>
    ''' 获取尺寸参数失败
    ''' </summary>
    Public Overrides Property 获取尺寸参数失败 As String = "Failed to obtain dimension parameters"

    ''' <summary>
    ''' 该部件选中失败
    ''' </summary>
    Public Overrides Property 件部件选中失败 As String = "Component selection failed; ------"

    ''' <summary>
    ''' 重复添加的部件被跳过
    ''' </summary>
    Public Overrides Property 重复添加的部件被跳过 As String = "Duplicate added parts are skipped."

    ''' <summary>
    ''' 请录入完整主参
    ''' </summary>
    Public Overrides Property 请录入完整主参 As String = "Please input complete main parameters."

    ''' <summary>
    ''' 网络账户权限与当前TDO软件版本不匹配
    ''' </summary>
    Public Overrides Property 网络账户权限与当前TDO软件版本不匹配 As String = "Network account permissions do not match the current TDO software version."

    ''' <summary>
    ''' 还未配置网络请完成数据库网络后再次尝试
    ''' </summary>
    Public Overrides Property 还未配置网络请完成数据库网络后再次尝试 As String = "Network is not yet configured. Please complete the database network and try again."

    ''' <summary>
    ''' 未选中单元格
    ''' </summary>
    Public Overrides Property 未选中单元格 As String = "Cell is not selected."

    ''' <summary>
    ''' 存在重复的
    ''' </summary>
    Public Overrides Property 存在重复的 As String = "There is a duplicate of"

    ''' <summary>
    ''' 应先执行前一步校验
    ''' </summary>
    Public Overrides Property 应先执行前一步校验 As String = "The previous step should be checked first."

    ''' <summary>
    ''' 禁止修改SW系统专属名词
    ''' </summary>
    Public Overrides Property 禁止修改SW系统专属名词 As String = "Prohibit modification of SolidWorks system proprietary terms."

    ''' <summary>
    ''' 请先配置网络
    ''' </summary>
    Public Overrides Property 请先配置网络 As String = "Please configure the network first."

    ''' <summary>
    ''' 方程尺寸所在部件不存在或被压缩无法校验
    ''' </summary>
    Public Overrides Property 方程尺寸所在部件不存在或被压缩无法校验 As String = "The equation size is located in a non-existent or compressed component that cannot be verified."

    ''' <summary>
    ''' 不存在该部件
    ''' </summary>
    Public Overrides Property 不存在该部件 As String = "This part does not exist."

    ''' <summary>
    ''' 压缩实例中被警告部件已存在于参数部件表必须移除
    ''' </summary>
    Public Overrides Property 压缩实例中被警告部件已存在于参数部件表必须移除 As String = "compressed items in the part is existed in the parameter part list, should remove."

    ''' <summary>
    ''' 运算完成
    ''' </summary>
    Public Overrides Property 运算完成 As String = "Calculation is complete."

    ''' <summary>
    ''' 未经运算
    ''' </summary>
    Public Overrides Property 未经运算 As String = "No operation has been carried out."

    ''' <summary>
    ''' 应用
    ''' </summary>
    Public Overrides Property 应用 As String = "Apply."

    ''' <summary>
    ''' 运算
    ''' </summary>
    Public Overrides Property 运算 As String = "Calculate"

    ''' <summary>
    ''' 请输入管理密码
    ''' </summary>
    Public Overrides Property 请输入管理密码 As String = "Please enter the administrator password."

    ''' <summary>
    ''' 密码
    ''' </summary>
    Public Overrides Property 密码 As String = "Password"

    ''' <summary>
    ''' 请再次输入密码
    ''' </summary>
    Public Overrides Property 请再次输入密码 As String = "Please re-enter your password."

    ''' <summary>
    ''' Excel中无内容或与本装配并不配对
    ''' </summary>
    Public Overrides Property Excel中无内容或与本装配并不配对 As String = "The Excel file contains no contents or is not paired with this assembly."

    ''' <summary>
    ''' 没有已参数化部件
    ''' </summary>
    Public Overrides Property 没有已参数化部件 As String = "There are no parameterized parts."

    ''' <summary>
    ''' 参数化系统Dgv列头_配置
    ''' </summary>
    Public Overrides Property 参数化系统Dgv列头_配置 As String = "Parameterized System Dgv Column Header Configuration"

    ''' <summary>
    ''' 参数化系统Dgv列头_多配置实例
    ''' </summary>
    Public Overrides Property 参数化系统Dgv列头_多配置实例 As String = "Parameterized System Dgv Column Header Multi configuration Instance"

    ''' <summary>
    ''' 参数化系统Dgv列头_顶级路径
    ''' </summary>
    Public Overrides Property 参数化系统Dgv列头_顶级路径 As String = "Parameterized System Dgv Column Header Top Level Path"

    ''' <summary>
    ''' 输入1为压缩输入0为解压
    ''' </summary>
    Public Overrides Property 输入1为压缩输入0为解压 As String = "Input 1 for compression and input 0 for decompression."

    ''' <summary>
    ''' 输入不一致请重新输入
    ''' </summary>
    Public Overrides Property 输入不一致请重新输入 As String = "Input is inconsistent, please retype."

    ''' <summary>
    ''' 根类目文件夹名
    ''' </summary>
    Public Overrides Property 根类目文件夹名 As String = "Root category folder name"

    ''' <summary>
    ''' 数学表达式URL
    ''' </summary>
    Public Overrides Property 数学表达式URL As String = "Mathematical expression URL"

    ''' <summary>
    ''' 在线视频URL
    ''' </summary>
    Public Overrides Property 在线视频URL As String = "Text description of tutorial"

    ''' <summary>
    ''' 在线文档URL
    ''' </summary>
    Public Overrides Property 在线文档URL As String = "Instructions URL online"

    ''' <summary>
    ''' 更新说明URL
    ''' </summary>
    Public Overrides Property 更新说明URL As String = "Update instructions URL"

    ''' <summary>
    ''' 数模商城URL
    ''' </summary>
    Public Overrides Property 数模商城URL As String = "Digital Mode Mall URL"

    ''' <summary>
    ''' 外挂市场URL
    ''' </summary>
    Public Overrides Property 外挂市场URL As String = "Plugin Market URL"

    ''' <summary>
    ''' 外挂系统在线文档URL
    ''' </summary>
    Public Overrides Property 外挂系统在线文档URL As String = "Plugin system online document URL"

    ''' <summary>
    ''' 版本对比URL
    ''' </summary>
    Public Overrides Property 版本对比URL As String = "Version comparison URL"

    ''' <summary>
    ''' 组队取号URL
    ''' </summary>
    Public Overrides Property 组队取号URL As String = "Teaming up to pick up the number URL"

    ''' <summary>
    ''' 取号在线文档URL
    ''' </summary>
    Public Overrides Property 取号在线文档URL As String = "Pickup Number Online Document URL"

    ''' <summary>
    ''' 安装升级注意事项在线文档URL
    ''' </summary>
    Public Overrides Property 安装升级注意事项在线文档URL As String = "Installation and upgrade considerations online document URL"

    ''' <summary>
    ''' 数据后台在线文档URL
    ''' </summary>
    Public Overrides Property 数据后台在线文档URL As String = "Data backend online document URL"

    ''' <summary>
    ''' 初始化操作在线文档URL
    ''' </summary>
    Public Overrides Property 初始化操作在线文档URL As String = "Initialization operation online document URL"

    ''' <summary>
    ''' 机械锁不可修改在线文档URL
    ''' </summary>
    Public Overrides Property 机械锁不可修改在线文档URL As String = "Machanical Lock Online Document URL"

    ''' <summary>
    ''' 属性管理器在线文档URL
    ''' </summary>
    Public Overrides Property 属性管理器在线文档URL As String = "Attribute Manager Online Document URL"

    ''' <summary>
    ''' 环境自检在线文档URL
    ''' </summary>
    Public Overrides Property 环境自检在线文档URL As String = "Environment self-test online document URL"

    ''' <summary>
    ''' 其他在线文档URL
    ''' </summary>
    Public Overrides Property 其他在线文档URL As String = "Other online document URL"

    ''' <summary>
    ''' 备份系统在线文档URL
    ''' </summary>
    Public Overrides Property 备份系统在线文档URL As String = "备份系统在线文档URL"

    ''' <summary>
    ''' 部件系统在线文档URL
    ''' </summary>
    Public Overrides Property 部件系统在线文档URL As String = "Partsystemonlinedo"

    ''' <summary>
    ''' Prod在线文档URL
    ''' </summary>
    Public Overrides Property Prod在线文档URL As String = "Prodonlinedoc"

    ''' <summary>
    ''' 路径批处理在线文档URL
    ''' </summary>
    Public Overrides Property 路径批处理在线文档URL As String = "路径批处理在线文档URL"

    ''' <summary>
    ''' 购买URL
    ''' </summary>
    Public Overrides Property 购买URL As String = "Purchase URL"

    ''' <summary>
    ''' 升级下载TDO1URL
    ''' </summary>
    Public Overrides Property 升级下载TDO1URL As String = "Upgrade download TDO1.0 URL"

    ''' <summary>
    ''' 升级下载TDO2URL
    ''' </summary>
    Public Overrides Property 升级下载TDO2URL As String = "Upgrade download TDO2.0 URL"

    ''' <summary>
    ''' 升级下载TDO3URL
    ''' </summary>
    Public Overrides Property 升级下载TDO3URL As String = "Upgrade download TDO3.0 URL"

    ''' <summary>
    ''' 建议URL
    ''' </summary>
    Public Overrides Property 建议URL As String = "Suggested URL"

    ''' <summary>
    ''' 拓展包URL
    ''' </summary>
    Public Overrides Property 拓展包URL As String = "Expansion package URL"

    ''' <summary>
    ''' 什么叫单机激活URL
    ''' </summary>
    Public Overrides Property 什么叫单机激活URL As String = "What is called stand-alone activation URL?"

    ''' <summary>
    ''' 公告URL
    ''' </summary>
    Public Overrides Property 公告URL As String = "Announcement URL"

    ''' <summary>
    ''' AI_kimi_URL
    ''' </summary>
    Public Overrides Property AI_kimi_URL As String = "AI_kimi_URL"

    ''' <summary>
    ''' 智能更名输出结果URL
    ''' </summary>
    Public Overrides Property 智能更名输出结果URL As String = "Smart renaming output result URL"

    ''' <summary>
    ''' 创建三视图在线文档URL
    ''' </summary>
    Public Overrides Property 创建三视图在线文档URL As String = "Online document URL for creating three views"

    ''' <summary>
    ''' 集成式与接口式的区别URL
    ''' </summary>
    Public Overrides Property 集成式与接口式的区别URL As String = "The differences between integrated and interface styles URL"

    ''' <summary>
    ''' TDO辞典URL
    ''' </summary>
    Public Overrides Property TDO辞典URL As String = "TDO Dictionary URL"

    ''' <summary>
    ''' 实体清单在线文档URL
    ''' </summary>
    Public Overrides Property 实体清单在线文档URL As String = "Entity List Online Document URL"

    ''' <summary>
    ''' 安装包URL
    ''' </summary>
    Public Overrides Property 安装包URL As String = "Official website URL for downloading the installation package"

    ''' <summary>
    ''' 服务器列表URL
    ''' </summary>
    Public Overrides Property 服务器列表URL As String = "Server list URL"

    ''' <summary>
    ''' 共享类库在线文档URL
    ''' </summary>
    Public Overrides Property 共享类库在线文档URL As String = "Online document URL for shared class libraries"

    ''' <summary>
    ''' 圆孔统计在线文档URL
    ''' </summary>
    Public Overrides Property 圆孔统计在线文档URL As String = "Online document URL for circular hole statistics"

    ''' <summary>
    ''' 组队模块在线文档URL
    ''' </summary>
    Public Overrides Property 组队模块在线文档URL As String = "Online document URL for team module"

    ''' <summary>
    ''' 批处理PDF与DWG导出
    ''' </summary>
    Public Overrides Property 批处理PDF与DWG导出 As String = "Batch Process PDF and DWG Export"

    ''' <summary>
    ''' 批处理替换图框
    ''' </summary>
    Public Overrides Property 批处理替换图框 As String = "Batch processing replacement image frame."

    ''' <summary>
    ''' 批处理工程图绘图标准
    ''' </summary>
    Public Overrides Property 批处理工程图绘图标准 As String = "Batch processing engineering drawing standards."

    ''' <summary>
    ''' 批处理引用修复
    ''' </summary>
    Public Overrides Property 批处理引用修复 As String = "Batch processing reference fix."

    ''' <summary>
    ''' 批处理智能更名
    ''' </summary>
    Public Overrides Property 批处理智能更名 As String = "Batch processing smart renaming."

    ''' <summary>
    ''' 批处理保存STEP
    ''' </summary>
    Public Overrides Property 批处理保存STEP As String = "Batch processing saves STEP."

    ''' <summary>
    ''' 批处理钣金展开
    ''' </summary>
    Public Overrides Property 批处理钣金展开 As String = "Batch processing sheet metal unfolding."

    ''' <summary>
    ''' 批处理部件入库
    ''' </summary>
    Public Overrides Property 批处理部件入库 As String = "Batch processing component storage."

    ''' <summary>
    ''' 批处理钣金排版工程图
    ''' </summary>
    Public Overrides Property 批处理钣金排版工程图 As String = "Batch processing sheet metal layout engineering drawing."

    ''' <summary>
    ''' 批处理部件绘图标准
    ''' </summary>
    Public Overrides Property 批处理部件绘图标准 As String = "Batch processing of part drawing standards."

    ''' <summary>
    ''' 批处理部件缩略图
    ''' </summary>
    Public Overrides Property 批处理部件缩略图 As String = "Batch processing of component thumbnails."

    ''' <summary>
    ''' 获取主板SN编码出错
    ''' </summary>
    Public Overrides Property 获取主板SN编码出错 As String = "Failed to retrieve the SN code of the motherboard."

    ''' <summary>
    ''' 获取CPUID出错
    ''' </summary>
    Public Overrides Property 获取CPUID出错 As String = "Failed to retrieve the CPUID."

    ''' <summary>
    ''' 请查看操作引导
    ''' </summary>
    Public Overrides Property 请查看操作引导 As String = "Please refer to the operation guide."

    ''' <summary>
    ''' 请先保存数据来源到
    ''' </summary>
    Public Overrides Property 请先保存数据来源到 As String = "Please save the data source first."

    ''' <summary>
    ''' 本地配置文件备份缺失
    ''' </summary>
    Public Overrides Property 本地配置文件备份缺失 As String = "Local configuration file backup is missing."

    ''' <summary>
    ''' 代号7元素序列必须包含工号
    ''' </summary>
    Public Overrides Property 代号7元素序列必须包含工号 As String = "The 7-element code sequence must include the employee ID."

    ''' <summary>
    ''' 请先填写参数行
    ''' </summary>
    Public Overrides Property 请先填写参数行 As String = "Please fill in the parameter row first."

    ''' <summary>
    ''' 描述
    ''' </summary>
    Public Overrides Property 描述 As String = "Description"

    ''' <summary>
    ''' 请选择类目
    ''' </summary>
    Public Overrides Property 请选择类目 As String = "Please select category."

    ''' <summary>
    ''' 记录类
    ''' </summary>
    Public Overrides Property 记录类 As String = "Record class"

    ''' <summary>
    ''' 文件类
    ''' </summary>
    Public Overrides Property 文件类 As String = "File class"

    ''' <summary>
    ''' 圆孔规格数量必须添加
    ''' </summary>
    Public Overrides Property 圆孔规格数量必须添加 As String = "Circular hole specifications and quantity must be added."

    ''' <summary>
    ''' 请输入数量
    ''' </summary>
    Public Overrides Property 请输入数量 As String = "Please enter the quantity."

    ''' <summary>
    ''' 请输入一个大于0的整数
    ''' </summary>
    Public Overrides Property 请输入一个大于0的整数 As String = "Please enter an integer greater than 0."

    ''' <summary>
    ''' 输入错误
    ''' </summary>
    Public Overrides Property 输入错误 As String = "Input error"

    ''' <summary>
    ''' SW系统清单与附件清单存在重复请移除重复再试
    ''' </summary>
    Public Overrides Property SW系统清单与附件清单存在重复请移除重复再试 As String = "There are duplicate records in the SolidWorks system list and attachment list. Please remove the duplicates and try again."

    ''' <summary>
    ''' 已导出文件数量是
    ''' </summary>
    Public Overrides Property 已导出文件数量是 As String = "The number of files exported is"

    ''' <summary>
    ''' 请从取号系统的设置中修改到单机取号否则应配置好服务器
    ''' </summary>
    Public Overrides Property 请从取号系统的设置中修改到单机取号否则应配置好服务器 As String = "Please modify the settings in the numbering system to use a single machine for number collection, or configure the server properly."

    ''' <summary>
    ''' 查不到订单信息的联络方式将不做处理
    ''' </summary>
    Public Overrides Property 查不到订单信息的联络方式将不做处理 As String = "Contact methods for orders that cannot be found will not be processed."

    ''' <summary>
    ''' 您已超过最大下载次数限制
    ''' </summary>
    Public Overrides Property 您已超过最大下载次数限制 As String = "You have exceeded the maximum download limit."

    ''' <summary>
    ''' 注册成功您的手机验证码也是SWTDO登录密码
    ''' </summary>
    Public Overrides Property 注册成功您的手机验证码也是SWTDO登录密码 As String = "Successful registration, your mobile verification code is also your SWTDO login password."

    ''' <summary>
    ''' 秒后重新发送
    ''' </summary>
    Public Overrides Property 秒后重新发送 As String = "Resend in seconds"

    ''' <summary>
    ''' 获取验证码
    ''' </summary>
    Public Overrides Property 获取验证码 As String = "Get verification code"

    ''' <summary>
    ''' 验证码不合法
    ''' </summary>
    Public Overrides Property 验证码不合法 As String = "The verification code is not valid."

    ''' <summary>
    ''' 邮箱地址不合法
    ''' </summary>
    Public Overrides Property 邮箱地址不合法 As String = "The email address is not valid."

    ''' <summary>
    ''' 手机号码不合法
    ''' </summary>
    Public Overrides Property 手机号码不合法 As String = "The mobile phone number is not valid."

    ''' <summary>
    ''' 防火墙为何报警URL
    ''' </summary>
    Public Overrides Property 防火墙为何报警URL As String = "Why does the firewall alert URL?"

    ''' <summary>
    ''' 验证码也是TDO登录密码
    ''' </summary>
    Public Overrides Property 验证码也是TDO登录密码 As String = "Verification code is also the TDO login password."

    ''' <summary>
    ''' 选型加速
    ''' </summary>
    Public Overrides Property 选型加速 As String = "Accelerator"

    ''' <summary>
    ''' SWTDO安装引导文件名
    ''' </summary>
    Public Overrides Property SWTDO安装引导文件名 As String = "SWTDO安装引导"

    ''' <summary>
    ''' 安装引导文本
    ''' </summary>
    Public Overrides Property 安装引导文本 As String = "Before starting the installation, please manually close solidworks and create SWKEY: C: ➡User directory ➡DOCUMENTS ➡SWKEY (if it already exists, delete it and then recreate)."
End Class
