Partial Public Class Language_en
    Inherits Language_zh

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


    Public Overrides Property 请重启 As String
        Get
            Return _请重启
        End Get
        Set(value As String)
            _请重启 = value
        End Set
    End Property

    Public Overrides Property 请重启软件 As String
        Get
            Return _请重启软件
        End Get
        Set(value As String)
            _请重启软件 = value
        End Set
    End Property
    Public Overrides Property 月付订单无法注册当前计算机 As String
        Get
            Return _月付订单无法注册当前计算机
        End Get
        Set(value As String)
            _月付订单无法注册当前计算机 = value
        End Set
    End Property

    Public Overrides Property 发现新版本 As String
        Get
            Return _发现新版本
        End Get
        Set(value As String)
            _发现新版本 = value
        End Set
    End Property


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

    Public Overrides Property 新密码不能为空 As String
        Get
            Return _新密码不能为空
        End Get
        Set(value As String)
            _新密码不能为空 = value
        End Set
    End Property



    Public Overrides Property 两次密码输入不一致 As String
        Get
            Return _两次密码输入不一致
        End Get
        Set(value As String)
            _两次密码输入不一致 = value
        End Set
    End Property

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



    Public Overrides Property 注册失败 As String
        Get
            Return _注册失败
        End Get
        Set(value As String)
            _注册失败 = value
        End Set
    End Property

    Public Overrides Property 请重新登陆 As String
        Get
            Return _请重新登陆
        End Get
        Set(value As String)
            _请重新登陆 = value
        End Set
    End Property




    Public Overrides Property 请勿重复 As String
        Get
            Return _请勿重复
        End Get
        Set(value As String)
            _请勿重复 = value
        End Set
    End Property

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

    Public Overrides Property 项目卡标题企业版 As String
        Get
            Return _项目卡标题企业版
        End Get
        Set(value As String)
            _项目卡标题企业版 = value
        End Set
    End Property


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

    Public Overrides Property 快捷取号说明 As String
        Get
            Return _快捷取号说明
        End Get
        Set(value As String)
            _快捷取号说明 = value
        End Set
    End Property


    Public Overrides Property 随机着色 As String
        Get
            Return _随机着色
        End Get
        Set(value As String)
            _随机着色 = value
        End Set
    End Property


    Public Overrides Property 随机着色说明 As String
        Get
            Return _随机着色说明
        End Get
        Set(value As String)
            _随机着色说明 = value
        End Set
    End Property


    Public Overrides Property 部件加速 As String
        Get
            Return _部件加速
        End Get
        Set(value As String)
            _部件加速 = value
        End Set
    End Property
    Public Overrides Property 部件加速说明 As String
        Get
            Return _部件加速说明
        End Get
        Set(value As String)
            _部件加速说明 = value
        End Set
    End Property

    Public Overrides Property 工程图输出 As String
        Get
            Return _工程图输出
        End Get
        Set(value As String)
            _工程图输出 = value
        End Set
    End Property
    Public Overrides Property 工程图输出说明 As String
        Get
            Return _工程图输出说明
        End Get
        Set(value As String)
            _工程图输出说明 = value
        End Set
    End Property

    Public Overrides Property 创建三视图 As String
        Get
            Return _创建三视图
        End Get
        Set(value As String)
            _创建三视图 = value
        End Set
    End Property
    Public Overrides Property 创建三视图说明 As String
        Get
            Return _创建三视图说明
        End Get
        Set(value As String)
            _创建三视图说明 = value
        End Set
    End Property

    Public Overrides Property 钣金输出 As String
        Get
            Return _钣金输出
        End Get
        Set(value As String)
            _钣金输出 = value
        End Set
    End Property
    Public Overrides Property 钣金输出说明 As String
        Get
            Return _钣金输出说明
        End Get
        Set(value As String)
            _钣金输出说明 = value
        End Set
    End Property

    Public Overrides Property 数模输出 As String
        Get
            Return _数模输出
        End Get
        Set(value As String)
            _数模输出 = value
        End Set
    End Property
    Public Overrides Property 数模输出说明 As String
        Get
            Return _数模输出说明
        End Get
        Set(value As String)
            _数模输出说明 = value
        End Set
    End Property


    Public Overrides Property 部件系统 As String
        Get
            Return _部件系统
        End Get
        Set(value As String)
            _部件系统 = value
        End Set
    End Property
    Public Overrides Property 部件系统说明 As String
        Get
            Return _部件系统说明
        End Get
        Set(value As String)
            _部件系统说明 = value
        End Set
    End Property

    Public Overrides Property Prod中心 As String
        Get
            Return _Prod中心
        End Get
        Set(value As String)
            _Prod中心 = value
        End Set
    End Property
    Public Overrides Property Prod中心说明 As String
        Get
            Return _Prod中心说明
        End Get
        Set(value As String)
            _Prod中心说明 = value
        End Set
    End Property

    Public Overrides Property 备份系统 As String
        Get
            Return _备份系统
        End Get
        Set(value As String)
            _备份系统 = value
        End Set
    End Property
    Public Overrides Property 备份系统说明 As String
        Get
            Return _备份系统说明
        End Get
        Set(value As String)
            _备份系统说明 = value
        End Set
    End Property


    Public Overrides Property 替换图框 As String
        Get
            Return _替换图框
        End Get
        Set(value As String)
            _替换图框 = value
        End Set
    End Property
    Public Overrides Property 替换图框说明 As String
        Get
            Return _替换图框说明
        End Get
        Set(value As String)
            _替换图框说明 = value
        End Set
    End Property

    Public Overrides Property 绘图标准 As String
        Get
            Return _绘图标准
        End Get
        Set(value As String)
            _绘图标准 = value
        End Set
    End Property
    Public Overrides Property 绘图标准说明 As String
        Get
            Return _绘图标准说明
        End Get
        Set(value As String)
            _绘图标准说明 = value
        End Set
    End Property


    Public Overrides Property 属性管理器 As String
        Get
            Return _属性管理器
        End Get
        Set(value As String)
            _属性管理器 = value
        End Set
    End Property

    Public Overrides Property 属性管理器说明 As String
        Get
            Return _属性管理器说明
        End Get
        Set(value As String)
            _属性管理器说明 = value
        End Set
    End Property


    Public Overrides Property 属性格式化 As String
        Get
            Return _属性格式化
        End Get
        Set(value As String)
            _属性格式化 = value
        End Set
    End Property

    Public Overrides Property 属性格式化说明 As String
        Get
            Return _属性格式化说明
        End Get
        Set(value As String)
            _属性格式化说明 = value
        End Set
    End Property


    Public Overrides Property 代号序列化 As String
        Get
            Return _代号序列化
        End Get
        Set(value As String)
            _代号序列化 = value
        End Set
    End Property
    Public Overrides Property 代号序列化说明 As String
        Get
            Return _代号序列化说明
        End Get
        Set(value As String)
            _代号序列化说明 = value
        End Set
    End Property


    Public Overrides Property 自动更名 As String
        Get
            Return _自动更名
        End Get
        Set(value As String)
            _自动更名 = value
        End Set
    End Property

    Public Overrides Property 自动更名说明 As String
        Get
            Return _自动更名说明
        End Get
        Set(value As String)
            _自动更名说明 = value
        End Set
    End Property


    Public Overrides Property 取号系统 As String
        Get
            Return _取号系统
        End Get
        Set(value As String)
            _取号系统 = value
        End Set
    End Property
    Public Overrides Property 取号系统说明 As String
        Get
            Return _取号系统说明
        End Get
        Set(value As String)
            _取号系统说明 = value
        End Set
    End Property


    Public Overrides Property 外挂系统 As String
        Get
            Return _外挂系统
        End Get
        Set(value As String)
            _外挂系统 = value
        End Set
    End Property
    Public Overrides Property 外挂系统说明 As String
        Get
            Return _外挂系统说明
        End Get
        Set(value As String)
            _外挂系统说明 = value
        End Set
    End Property


    Public Overrides Property 打开路径 As String
        Get
            Return _打开路径
        End Get
        Set(value As String)
            _打开路径 = value
        End Set
    End Property
    Public Overrides Property 打开路径说明 As String
        Get
            Return _打开路径说明
        End Get
        Set(value As String)
            _打开路径说明 = value
        End Set
    End Property


    Public Overrides Property 路径批处理 As String
        Get
            Return _路径批处理
        End Get
        Set(value As String)
            _路径批处理 = value
        End Set
    End Property
    Public Overrides Property 路径批处理说明 As String
        Get
            Return _路径批处理说明
        End Get
        Set(value As String)
            _路径批处理说明 = value
        End Set
    End Property

    Public Overrides Property 环境自检 As String
        Get
            Return _环境自检
        End Get
        Set(value As String)
            _环境自检 = value
        End Set
    End Property
    Public Overrides Property 环境自检说明 As String
        Get
            Return _环境自检说明
        End Get
        Set(value As String)
            _环境自检说明 = value
        End Set
    End Property

    Public Overrides Property 引用修复 As String
        Get
            Return _引用修复
        End Get
        Set(value As String)
            _引用修复 = value
        End Set
    End Property
    Public Overrides Property 引用修复说明 As String
        Get
            Return _引用修复说明
        End Get
        Set(value As String)
            _引用修复说明 = value
        End Set
    End Property


    Public Overrides Property 智能AI As String
        Get
            Return _智能AI
        End Get
        Set(value As String)
            _智能AI = value
        End Set
    End Property
    Public Overrides Property 智能AI说明 As String
        Get
            Return _智能AI说明
        End Get
        Set(value As String)
            _智能AI说明 = value
        End Set
    End Property

    Public Overrides Property 数模商城 As String
        Get
            Return _数模商城
        End Get
        Set(value As String)
            _数模商城 = value
        End Set
    End Property
    Public Overrides Property 数模商城说明 As String
        Get
            Return _数模商城说明
        End Get
        Set(value As String)
            _数模商城说明 = value
        End Set
    End Property

    Public Overrides Property 产品预设 As String
        Get
            Return _产品预设
        End Get
        Set(value As String)
            _产品预设 = value
        End Set
    End Property
    Public Overrides Property 产品预设说明 As String
        Get
            Return _产品预设说明
        End Get
        Set(value As String)
            _产品预设说明 = value
        End Set
    End Property


    Public Overrides Property 文件集标记 As String
        Get
            Return _文件集标记
        End Get
        Set(value As String)
            _文件集标记 = value
        End Set
    End Property
    Public Overrides Property 文件集标记说明 As String
        Get
            Return _文件集标记说明
        End Get
        Set(value As String)
            _文件集标记说明 = value
        End Set
    End Property

    Public Overrides Property 前端生成 As String
        Get
            Return _前端生成
        End Get
        Set(value As String)
            _前端生成 = value
        End Set
    End Property
    Public Overrides Property 前端生成说明 As String
        Get
            Return _前端生成说明
        End Get
        Set(value As String)
            _前端生成说明 = value
        End Set
    End Property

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

    Public Overrides Property 指导与激活 As String
        Get
            Return _指导与激活
        End Get
        Set(value As String)
            _指导与激活 = value
        End Set
    End Property
    Public Overrides Property 指导与激活说明 As String
        Get
            Return _指导与激活说明
        End Get
        Set(value As String)
            _指导与激活说明 = value
        End Set
    End Property

    Public Overrides Property 检入 As String
        Get
            Return _检入
        End Get
        Set(value As String)
            _检入 = value
        End Set
    End Property
    Public Overrides Property 检入说明 As String
        Get
            Return _检入说明
        End Get
        Set(value As String)
            _检入说明 = value
        End Set
    End Property

    Public Overrides Property 检出 As String
        Get
            Return _检出
        End Get
        Set(value As String)
            _检出 = value
        End Set
    End Property
    Public Overrides Property 检出说明 As String
        Get
            Return _检出说明
        End Get
        Set(value As String)
            _检出说明 = value
        End Set
    End Property

    Public Overrides Property 类库 As String
        Get
            Return _类库
        End Get
        Set(value As String)
            _类库 = value
        End Set
    End Property
    Public Overrides Property 类库说明 As String
        Get
            Return _类库说明
        End Get
        Set(value As String)
            _类库说明 = value
        End Set
    End Property

    Public Overrides Property 实体清单 As String
        Get
            Return _实体清单
        End Get
        Set(value As String)
            _实体清单 = value
        End Set
    End Property
    Public Overrides Property 实体清单说明 As String
        Get
            Return _实体清单说明
        End Get
        Set(value As String)
            _实体清单说明 = value
        End Set
    End Property


    Public Overrides Property 记事本 As String
        Get
            Return _记事本
        End Get
        Set(value As String)
            _记事本 = value
        End Set
    End Property
    Public Overrides Property 记事本说明 As String
        Get
            Return _记事本说明
        End Get
        Set(value As String)
            _记事本说明 = value
        End Set
    End Property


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
    Public Overrides Property SWTDO企业版 As String
        Get
            Return _SWTDO企业版
        End Get
        Set(value As String)
            _SWTDO企业版 = value
        End Set
    End Property


    Public Overrides Property SWTDO数据库网络 As String
        Get
            Return _SWTDO数据库网络
        End Get
        Set(value As String)
            _SWTDO数据库网络 = value
        End Set
    End Property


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
    Public Overrides Property 数据库网络说明 As String
        Get
            Return _数据库网络说明
        End Get
        Set(value As String)
            _数据库网络说明 = value
        End Set
    End Property

    Public Overrides Property 模块注册 As String
        Get
            Return _模块注册
        End Get
        Set(value As String)
            _模块注册 = value
        End Set
    End Property
    Public Overrides Property 模块注册说明 As String
        Get
            Return _模块注册说明
        End Get
        Set(value As String)
            _模块注册说明 = value
        End Set
    End Property

    Public Overrides Property 系统初始化 As String
        Get
            Return _系统初始化
        End Get
        Set(value As String)
            _系统初始化 = value
        End Set
    End Property
    Public Overrides Property 系统初始化说明 As String
        Get
            Return _系统初始化说明
        End Get
        Set(value As String)
            _系统初始化说明 = value
        End Set
    End Property

    Public Overrides Property 数据后台 As String
        Get
            Return _数据后台
        End Get
        Set(value As String)
            _数据后台 = value
        End Set
    End Property
    Public Overrides Property 数据后台说明 As String
        Get
            Return _数据后台说明
        End Get
        Set(value As String)
            _数据后台说明 = value
        End Set
    End Property


    Public Overrides Property 圆孔统计 As String
        Get
            Return _圆孔统计
        End Get
        Set(value As String)
            _圆孔统计 = value
        End Set
    End Property
    Public Overrides Property 圆孔统计说明 As String
        Get
            Return _圆孔统计说明
        End Get
        Set(value As String)
            _圆孔统计说明 = value
        End Set
    End Property

    Public Overrides Property 注册 As String
        Get
            Return _注册
        End Get
        Set(value As String)
            _注册 = value
        End Set
    End Property


    Public Overrides Property 提示 As String
        Get
            Return _提示
        End Get
        Set(value As String)
            _提示 = value
        End Set
    End Property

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

    Public Overrides Property 本命令仅适用于装配 As String
        Get
            Return _本命令仅适用于装配
        End Get
        Set(value As String)
            _本命令仅适用于装配 = value
        End Set
    End Property

    Public Overrides Property 完成 As String
        Get
            Return _完成
        End Get
        Set(value As String)
            _完成 = value
        End Set
    End Property

    Public Overrides Property 零件 As String
        Get
            Return _零件
        End Get
        Set(value As String)
            _零件 = value
        End Set
    End Property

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

    Public Overrides Property 属性格式化对工程图说明 As String
        Get
            Return _属性格式化对工程图说明
        End Get
        Set(value As String)
            _属性格式化对工程图说明 = value
        End Set
    End Property

    Public Overrides Property 如属性已存在值是否保留原值 As String
        Get
            Return _如属性已存在值是否保留原值
        End Get
        Set(value As String)
            _如属性已存在值是否保留原值 = value
        End Set
    End Property

    Public Overrides Property 格式优先原则 As String
        Get
            Return _格式优先原则
        End Get
        Set(value As String)
            _格式优先原则 = value
        End Set
    End Property

    Public Overrides Property 注意 As String
        Get
            Return _注意
        End Get
        Set(value As String)
            _注意 = value
        End Set
    End Property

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

    Public Overrides Property 文件占用提示行2 As String
        Get
            Return _文件占用提示行2
        End Get
        Set(value As String)
            _文件占用提示行2 = value
        End Set
    End Property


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

    Public Overrides Property 更名失败提示行1 As String
        Get
            Return _更名失败提示行1
        End Get
        Set(value As String)
            _更名失败提示行1 = value
        End Set
    End Property

    Public Overrides Property 更名失败提示行2 As String
        Get
            Return _更名失败提示行2
        End Get
        Set(value As String)
            _更名失败提示行2 = value
        End Set
    End Property

    Public Overrides Property 更名失败提示行3 As String
        Get
            Return _更名失败提示行3
        End Get
        Set(value As String)
            _更名失败提示行3 = value
        End Set
    End Property

    Public Overrides Property 更名失败提示行4 As String
        Get
            Return _更名失败提示行4
        End Get
        Set(value As String)
            _更名失败提示行4 = value
        End Set
    End Property

    Public Overrides Property 更名失败提示行5 As String
        Get
            Return _更名失败提示行5
        End Get
        Set(value As String)
            _更名失败提示行5 = value
        End Set
    End Property

    Public Overrides Property 更名失败提示行6 As String
        Get
            Return _更名失败提示行6
        End Get
        Set(value As String)
            _更名失败提示行6 = value
        End Set
    End Property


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

    Public Overrides Property 属性修改失败提示行1 As String
        Get
            Return _属性修改失败提示行1
        End Get
        Set(value As String)
            _属性修改失败提示行1 = value
        End Set
    End Property

    Public Overrides Property 本命令仅适用于工程图环境 As String
        Get
            Return _本命令仅适用于工程图环境
        End Get
        Set(value As String)
            _本命令仅适用于工程图环境 = value
        End Set
    End Property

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

    Public Overrides Property 请校验模板完整性 As String
        Get
            Return _请校验模板完整性
        End Get
        Set(value As String)
            _请校验模板完整性 = value
        End Set
    End Property

    Public Overrides Property 当前项目的SW文件夹路径不存在 As String
        Get
            Return _当前项目的SW文件夹路径不存在
        End Get
        Set(value As String)
            _当前项目的SW文件夹路径不存在 = value
        End Set
    End Property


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

    Public Overrides Property 必须关闭所有文档才可执行 As String
        Get
            Return _必须关闭所有文档才可执行
        End Get
        Set(value As String)
            _必须关闭所有文档才可执行 = value
        End Set
    End Property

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
    Public Overrides Property 服务器接口无效 As String
        Get
            Return _服务器接口无效
        End Get
        Set(value As String)
            _服务器接口无效 = value
        End Set
    End Property

    Public Overrides Property 零件多实体着色提示 As String
        Get
            Return _零件多实体着色提示
        End Get
        Set(value As String)
            _零件多实体着色提示 = value
        End Set
    End Property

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
    Public Overrides Property 设计库装配路径 As String
        Get
            Return _设计库装配路径
        End Get
        Set(value As String)
            _设计库装配路径 = value
        End Set
    End Property
    Public Overrides Property 设计库A4P路径 As String
        Get
            Return _设计库A4P路径
        End Get
        Set(value As String)
            _设计库A4P路径 = value
        End Set
    End Property
    Public Overrides Property 设计库w文件模板路径 As String
        Get
            Return _设计库w文件模板路径
        End Get
        Set(value As String)
            _设计库w文件模板路径 = value
        End Set
    End Property

End Class
