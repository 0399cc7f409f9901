Partial Public Class Language_zh
    
    ''' <summary>
    ''' Every property in this class is a plain read/write pass-through to its backing field. The
    ''' getter returns exactly what the last setter stored, with no trimming, null check, default or
    ''' format check. Assigning Nothing is accepted, and later reads then return Nothing, so any
    ''' caller that concatenates or displays the text has to cope with that. All members are
    ''' Overridable, so a derived class can change how any single entry is read or stored. Callers
    ''' holding a Language_zh reference then get the derived behaviour. The property name is what
    ''' callers bind to, so renaming one breaks every use at compile time, while changing its value
    ''' does not.
    ''' </summary>
    Public Overridable Property 要求部件要在工作区 As String
        Get
            Return Me._要求部件要在工作区
        End Get
        Set(ByVal value As String)
            Me._要求部件要在工作区 = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each entry is independent: setting one never touches another, even where two entries carry
    ''' related wording.
    ''' </summary>
    Public Overridable Property 更新了 As String
        Get
            Return Me._更新了
        End Get
        Set(ByVal value As String)
            Me._更新了 = value
        End Set
    End Property
    
    Public Overridable Property 条Prod生产清单数据 As String
        Get
            Return Me._条Prod生产清单数据
        End Get
        Set(ByVal value As String)
            Me._条Prod生产清单数据 = value
        End Set
    End Property
    
    Public Overridable Property 条Part部件数据 As String
        Get
            Return Me._条Part部件数据
        End Get
        Set(ByVal value As String)
            Me._条Part部件数据 = value
        End Set
    End Property
    
    Public Overridable Property 提示没有项目目录没有Prod As String
        Get
            Return Me._提示没有项目目录没有Prod
        End Get
        Set(ByVal value As String)
            Me._提示没有项目目录没有Prod = value
        End Set
    End Property
    
    Public Overridable Property SW类型文件不可添加 As String
        Get
            Return Me._SW类型文件不可添加
        End Get
        Set(ByVal value As String)
            Me._SW类型文件不可添加 = value
        End Set
    End Property
    
    Public Overridable Property 代号不可为空 As String
        Get
            Return Me._代号不可为空
        End Get
        Set(ByVal value As String)
            Me._代号不可为空 = value
        End Set
    End Property
    
    Public Overridable Property 部件标签 As String
        Get
            Return Me._部件标签
        End Get
        Set(ByVal value As String)
            Me._部件标签 = value
        End Set
    End Property
    
    Public Overridable Property 请输入标签名称 As String
        Get
            Return Me._请输入标签名称
        End Get
        Set(ByVal value As String)
            Me._请输入标签名称 = value
        End Set
    End Property
    
    Public Overridable Property 标签已存在 As String
        Get
            Return Me._标签已存在
        End Get
        Set(ByVal value As String)
            Me._标签已存在 = value
        End Set
    End Property
    
    Public Overridable Property 标签未输入或不存在 As String
        Get
            Return Me._标签未输入或不存在
        End Get
        Set(ByVal value As String)
            Me._标签未输入或不存在 = value
        End Set
    End Property
    
    Public Overridable Property 请输入变更说明 As String
        Get
            Return Me._请输入变更说明
        End Get
        Set(ByVal value As String)
            Me._请输入变更说明 = value
        End Set
    End Property
    
    ''' <summary>
    ''' This entry only holds the message text. No character checking happens in this property, so
    ''' changing the text does not change which symbols are rejected.
    ''' </summary>
    Public Overridable Property 不可使用以下符号 As String
        Get
            Return Me._不可使用以下符号
        End Get
        Set(ByVal value As String)
            Me._不可使用以下符号 = value
        End Set
    End Property
    
    Public Overridable Property 请添加文件再执行 As String
        Get
            Return Me._请添加文件再执行
        End Get
        Set(ByVal value As String)
            Me._请添加文件再执行 = value
        End Set
    End Property
    
    Public Overridable Property 请选择执行命令 As String
        Get
            Return Me._请选择执行命令
        End Get
        Set(ByVal value As String)
            Me._请选择执行命令 = value
        End Set
    End Property
    
    Public Overridable Property 请选择路径 As String
        Get
            Return Me._请选择路径
        End Get
        Set(ByVal value As String)
            Me._请选择路径 = value
        End Set
    End Property
    
    Public Overridable Property 不支持该方法 As String
        Get
            Return Me._不支持该方法
        End Get
        Set(ByVal value As String)
            Me._不支持该方法 = value
        End Set
    End Property
    
    Public Overridable Property 请输入名称 As String
        Get
            Return Me._请输入名称
        End Get
        Set(ByVal value As String)
            Me._请输入名称 = value
        End Set
    End Property
    
    Public Overridable Property 请先选择工具 As String
        Get
            Return Me._请先选择工具
        End Get
        Set(ByVal value As String)
            Me._请先选择工具 = value
        End Set
    End Property
    
    Public Overridable Property 请检查工具路径是否存在 As String
        Get
            Return Me._请检查工具路径是否存在
        End Get
        Set(ByVal value As String)
            Me._请检查工具路径是否存在 = value
        End Set
    End Property
    
    Public Overridable Property 应用对象必须 As String
        Get
            Return Me._应用对象必须
        End Get
        Set(ByVal value As String)
            Me._应用对象必须 = value
        End Set
    End Property
    
    Public Overridable Property 请选择类型 As String
        Get
            Return Me._请选择类型
        End Get
        Set(ByVal value As String)
            Me._请选择类型 = value
        End Set
    End Property
    
    Public Overridable Property 仅记录不上传 As String
        Get
            Return Me._仅记录不上传
        End Get
        Set(ByVal value As String)
            Me._仅记录不上传 = value
        End Set
    End Property
    
    Public Overridable Property 文件已复制到 As String
        Get
            Return Me._文件已复制到
        End Get
        Set(ByVal value As String)
            Me._文件已复制到 = value
        End Set
    End Property
    
    Public Overridable Property 可路径批处理的宏命令 As String
        Get
            Return Me._可路径批处理的宏命令
        End Get
        Set(ByVal value As String)
            Me._可路径批处理的宏命令 = value
        End Set
    End Property
    
    Public Overridable Property 不可路径批处理的宏 As String
        Get
            Return Me._不可路径批处理的宏
        End Get
        Set(ByVal value As String)
            Me._不可路径批处理的宏 = value
        End Set
    End Property
    
    Public Overridable Property 指定宏文件不存在 As String
        Get
            Return Me._指定宏文件不存在
        End Get
        Set(ByVal value As String)
            Me._指定宏文件不存在 = value
        End Set
    End Property
    
    ''' <summary>
    ''' The five 宏运行说明行 entries are separate strings, not one multi-line value. Each is stored and
    ''' returned on its own, so replacing one leaves the other four unchanged. Nothing here joins
    ''' them or adds line breaks.
    ''' </summary>
    Public Overridable Property 宏运行说明行1 As String
        Get
            Return Me._宏运行说明行1
        End Get
        Set(ByVal value As String)
            Me._宏运行说明行1 = value
        End Set
    End Property
    
    Public Overridable Property 宏运行说明行2 As String
        Get
            Return Me._宏运行说明行2
        End Get
        Set(ByVal value As String)
            Me._宏运行说明行2 = value
        End Set
    End Property
    
    Public Overridable Property 宏运行说明行3 As String
        Get
            Return Me._宏运行说明行3
        End Get
        Set(ByVal value As String)
            Me._宏运行说明行3 = value
        End Set
    End Property
    
    Public Overridable Property 宏运行说明行4 As String
        Get
            Return Me._宏运行说明行4
        End Get
        Set(ByVal value As String)
            Me._宏运行说明行4 = value
        End Set
    End Property
    
    Public Overridable Property 宏运行说明行5 As String
        Get
            Return Me._宏运行说明行5
        End Get
        Set(ByVal value As String)
            Me._宏运行说明行5 = value
        End Set
    End Property
    
    Public Overridable Property 本程序无反病毒防护功能 As String
        Get
            Return Me._本程序无反病毒防护功能
        End Get
        Set(ByVal value As String)
            Me._本程序无反病毒防护功能 = value
        End Set
    End Property
    
    Public Overridable Property 警告 As String
        Get
            Return Me._警告
        End Get
        Set(ByVal value As String)
            Me._警告 = value
        End Set
    End Property
    
    Public Overridable Property 请在SW中完成文件部署 As String
        Get
            Return Me._请在SW中完成文件部署
        End Get
        Set(ByVal value As String)
            Me._请在SW中完成文件部署 = value
        End Set
    End Property
    
    Public Overridable Property 执行路径不存在 As String
        Get
            Return Me._执行路径不存在
        End Get
        Set(ByVal value As String)
            Me._执行路径不存在 = value
        End Set
    End Property
    
    Public Overridable Property 路径批处理完成 As String
        Get
            Return Me._路径批处理完成
        End Get
        Set(ByVal value As String)
            Me._路径批处理完成 = value
        End Set
    End Property
    
    ''' <summary>
    ''' 零件图, 装配图, 工程图 and 零件和装配 are stored as independent strings. Nothing here keeps them distinct
    ''' from one another, so two entries can be set to the same text.
    ''' </summary>
    Public Overridable Property 零件图 As String
        Get
            Return Me._零件图
        End Get
        Set(ByVal value As String)
            Me._零件图 = value
        End Set
    End Property
    
    Public Overridable Property 装配图 As String
        Get
            Return Me._装配图
        End Get
        Set(ByVal value As String)
            Me._装配图 = value
        End Set
    End Property
    
    Public Overridable Property 工程图 As String
        Get
            Return Me._工程图
        End Get
        Set(ByVal value As String)
            Me._工程图 = value
        End Set
    End Property
    
    Public Overridable Property 零件和装配 As String
        Get
            Return Me._零件和装配
        End Get
        Set(ByVal value As String)
            Me._零件和装配 = value
        End Set
    End Property
    
    Public Overridable Property 请先输入网址名称 As String
        Get
            Return Me._请先输入网址名称
        End Get
        Set(ByVal value As String)
            Me._请先输入网址名称 = value
        End Set
    End Property
    
    Public Overridable Property 请输入网址如 As String
        Get
            Return Me._请输入网址如
        End Get
        Set(ByVal value As String)
            Me._请输入网址如 = value
        End Set
    End Property
    
    Public Overridable Property 关键字务必请输入 As String
        Get
            Return Me._关键字务必请输入
        End Get
        Set(ByVal value As String)
            Me._关键字务必请输入 = value
        End Set
    End Property
    
    Public Overridable Property 未找到该文件或记录 As String
        Get
            Return Me._未找到该文件或记录
        End Get
        Set(ByVal value As String)
            Me._未找到该文件或记录 = value
        End Set
    End Property
    
    Public Overridable Property Prod系统的文件导出工具要求文件夹提示 As String
        Get
            Return Me._Prod系统的文件导出工具要求文件夹提示
        End Get
        Set(ByVal value As String)
            Me._Prod系统的文件导出工具要求文件夹提示 = value
        End Set
    End Property
    
    Public Overridable Property 请选择孔面 As String
        Get
            Return Me._请选择孔面
        End Get
        Set(ByVal value As String)
            Me._请选择孔面 = value
        End Set
    End Property
    
    Public Overridable Property 请选择钣金零件的面 As String
        Get
            Return Me._请选择钣金零件的面
        End Get
        Set(ByVal value As String)
            Me._请选择钣金零件的面 = value
        End Set
    End Property
    
    Public Overridable Property 请先启动SW As String
        Get
            Return Me._请先启动SW
        End Get
        Set(ByVal value As String)
            Me._请先启动SW = value
        End Set
    End Property
    
    Public Overridable Property 请先启动SW并打开零件或装配 As String
        Get
            Return Me._请先启动SW并打开零件或装配
        End Get
        Set(ByVal value As String)
            Me._请先启动SW并打开零件或装配 = value
        End Set
    End Property
    
    Public Overridable Property SW仅支持装配另存装配 As String
        Get
            Return Me._SW仅支持装配另存装配
        End Get
        Set(ByVal value As String)
            Me._SW仅支持装配另存装配 = value
        End Set
    End Property
    
    Public Overridable Property 本命令仅支持零件或装配另存 As String
        Get
            Return Me._本命令仅支持零件或装配另存
        End Get
        Set(ByVal value As String)
            Me._本命令仅支持零件或装配另存 = value
        End Set
    End Property
    
    Public Overridable Property 升版仅添加版本属性其他属性将保持原值 As String
        Get
            Return Me._升版仅添加版本属性其他属性将保持原值
        End Get
        Set(ByVal value As String)
            Me._升版仅添加版本属性其他属性将保持原值 = value
        End Set
    End Property
    
    Public Overridable Property 仅标准格式文件支持升版更名 As String
        Get
            Return Me._仅标准格式文件支持升版更名
        End Get
        Set(ByVal value As String)
            Me._仅标准格式文件支持升版更名 = value
        End Set
    End Property
    
    Public Overridable Property 升级版本文件名将不被修改应知悉 As String
        Get
            Return Me._升级版本文件名将不被修改应知悉
        End Get
        Set(ByVal value As String)
            Me._升级版本文件名将不被修改应知悉 = value
        End Set
    End Property
    
    Public Overridable Property 请输入文件名 As String
        Get
            Return Me._请输入文件名
        End Get
        Set(ByVal value As String)
            Me._请输入文件名 = value
        End Set
    End Property
    
    Public Overridable Property 仅支持单选 As String
        Get
            Return Me._仅支持单选
        End Get
        Set(ByVal value As String)
            Me._仅支持单选 = value
        End Set
    End Property
    
    Public Overridable Property 是要对当前装配运行吗 As String
        Get
            Return Me._是要对当前装配运行吗
        End Get
        Set(ByVal value As String)
            Me._是要对当前装配运行吗 = value
        End Set
    End Property
    
    Public Overridable Property 文件区分的输入要求 As String
        Get
            Return Me._文件区分的输入要求
        End Get
        Set(ByVal value As String)
            Me._文件区分的输入要求 = value
        End Set
    End Property
    
    ''' <summary>
    ''' The category names from 成品 through 仿真, plus 紧固件, are free text. The setter does not reject
    ''' duplicates or empty values, so uniqueness has to come from the values assigned.
    ''' </summary>
    Public Overridable Property 成品 As String
        Get
            Return Me._成品
        End Get
        Set(ByVal value As String)
            Me._成品 = value
        End Set
    End Property
    
    Public Overridable Property 组件 As String
        Get
            Return Me._组件
        End Get
        Set(ByVal value As String)
            Me._组件 = value
        End Set
    End Property
    
    Public Overridable Property 采购 As String
        Get
            Return Me._采购
        End Get
        Set(ByVal value As String)
            Me._采购 = value
        End Set
    End Property
    
    Public Overridable Property 钣金 As String
        Get
            Return Me._钣金
        End Get
        Set(ByVal value As String)
            Me._钣金 = value
        End Set
    End Property
    
    Public Overridable Property 加工 As String
        Get
            Return Me._加工
        End Get
        Set(ByVal value As String)
            Me._加工 = value
        End Set
    End Property
    
    Public Overridable Property 焊接 As String
        Get
            Return Me._焊接
        End Get
        Set(ByVal value As String)
            Me._焊接 = value
        End Set
    End Property
    
    Public Overridable Property 注塑 As String
        Get
            Return Me._注塑
        End Get
        Set(ByVal value As String)
            Me._注塑 = value
        End Set
    End Property
    
    Public Overridable Property 压铸 As String
        Get
            Return Me._压铸
        End Get
        Set(ByVal value As String)
            Me._压铸 = value
        End Set
    End Property
    
    Public Overridable Property 打印 As String
        Get
            Return Me._打印
        End Get
        Set(ByVal value As String)
            Me._打印 = value
        End Set
    End Property
    
    Public Overridable Property 示意 As String
        Get
            Return Me._示意
        End Get
        Set(ByVal value As String)
            Me._示意 = value
        End Set
    End Property
    
    Public Overridable Property 通用 As String
        Get
            Return Me._通用
        End Get
        Set(ByVal value As String)
            Me._通用 = value
        End Set
    End Property
    
    Public Overridable Property 电气 As String
        Get
            Return Me._电气
        End Get
        Set(ByVal value As String)
            Me._电气 = value
        End Set
    End Property
    
    Public Overridable Property 气路 As String
        Get
            Return Me._气路
        End Get
        Set(ByVal value As String)
            Me._气路 = value
        End Set
    End Property
    
    Public Overridable Property 共享 As String
        Get
            Return Me._共享
        End Get
        Set(ByVal value As String)
            Me._共享 = value
        End Set
    End Property
    
    Public Overridable Property 仿真 As String
        Get
            Return Me._仿真
        End Get
        Set(ByVal value As String)
            Me._仿真 = value
        End Set
    End Property
    
    Public Overridable Property 必须包括部件序号 As String
        Get
            Return Me._必须包括部件序号
        End Get
        Set(ByVal value As String)
            Me._必须包括部件序号 = value
        End Set
    End Property
    
    Public Overridable Property 紧固件 As String
        Get
            Return Me._紧固件
        End Get
        Set(ByVal value As String)
            Me._紧固件 = value
        End Set
    End Property
    
    ''' <summary>
    ''' 通过 and 不过 are only display text. Nothing in this class maps them to a true or false result.
    ''' </summary>
    Public Overridable Property 通过 As String
        Get
            Return Me._通过
        End Get
        Set(ByVal value As String)
            Me._通过 = value
        End Set
    End Property
    
    Public Overridable Property 不过 As String
        Get
            Return Me._不过
        End Get
        Set(ByVal value As String)
            Me._不过 = value
        End Set
    End Property
    
    Public Overridable Property 获取尺寸参数失败 As String
        Get
            Return Me._获取尺寸参数失败
        End Get
        Set(ByVal value As String)
            Me._获取尺寸参数失败 = value
        End Set
    End Property
    
    Public Overridable Property 件部件选中失败 As String
        Get
            Return Me._件部件选中失败
        End Get
        Set(ByVal value As String)
            Me._件部件选中失败 = value
        End Set
    End Property
    
    Public Overridable Property 重复添加的部件被跳过 As String
        Get
            Return Me._重复添加的部件被跳过
        End Get
        Set(ByVal value As String)
            Me._重复添加的部件被跳过 = value
        End Set
    End Property
    
    Public Overridable Property 请录入完整主参 As String
        Get
            Return Me._请录入完整主参
        End Get
        Set(ByVal value As String)
            Me._请录入完整主参 = value
        End Set
    End Property
    
    Public Overridable Property 网络账户权限与当前TDO软件版本不匹配 As String
        Get
            Return Me._网络账户权限与当前TDO软件版本不匹配
        End Get
        Set(ByVal value As String)
            Me._网络账户权限与当前TDO软件版本不匹配 = value
        End Set
    End Property
    
    Public Overridable Property 还未配置网络请完成数据库网络后再次尝试 As String
        Get
            Return Me._还未配置网络请完成数据库网络后再次尝试
        End Get
        Set(ByVal value As String)
            Me._还未配置网络请完成数据库网络后再次尝试 = value
        End Set
    End Property
    
    Public Overridable Property 未选中单元格 As String
        Get
            Return Me._未选中单元格
        End Get
        Set(ByVal value As String)
            Me._未选中单元格 = value
        End Set
    End Property
    
    Public Overridable Property 存在重复的 As String
        Get
            Return Me._存在重复的
        End Get
        Set(ByVal value As String)
            Me._存在重复的 = value
        End Set
    End Property
    
    Public Overridable Property 应先执行前一步校验 As String
        Get
            Return Me._应先执行前一步校验
        End Get
        Set(ByVal value As String)
            Me._应先执行前一步校验 = value
        End Set
    End Property
    
    Public Overridable Property 禁止修改SW系统专属名词 As String
        Get
            Return Me._禁止修改SW系统专属名词
        End Get
        Set(ByVal value As String)
            Me._禁止修改SW系统专属名词 = value
        End Set
    End Property
    
    Public Overridable Property 请先配置网络 As String
        Get
            Return Me._请先配置网络
        End Get
        Set(ByVal value As String)
            Me._请先配置网络 = value
        End Set
    End Property
    
    Public Overridable Property 方程尺寸所在部件不存在或被压缩无法校验 As String
        Get
            Return Me._方程尺寸所在部件不存在或被压缩无法校验
        End Get
        Set(ByVal value As String)
            Me._方程尺寸所在部件不存在或被压缩无法校验 = value
        End Set
    End Property
    
    Public Overridable Property 不存在该部件 As String
        Get
            Return Me._不存在该部件
        End Get
        Set(ByVal value As String)
            Me._不存在该部件 = value
        End Set
    End Property
    
    Public Overridable Property 压缩实例中被警告部件已存在于参数部件表必须移除 As String
        Get
            Return Me._压缩实例中被警告部件已存在于参数部件表必须移除
        End Get
        Set(ByVal value As String)
            Me._压缩实例中被警告部件已存在于参数部件表必须移除 = value
        End Set
    End Property
    
    Public Overridable Property 运算完成 As String
        Get
            Return Me._运算完成
        End Get
        Set(ByVal value As String)
            Me._运算完成 = value
        End Set
    End Property
    
    Public Overridable Property 未经运算 As String
        Get
            Return Me._未经运算
        End Get
        Set(ByVal value As String)
            Me._未经运算 = value
        End Set
    End Property
    
    Public Overridable Property 应用 As String
        Get
            Return Me._应用
        End Get
        Set(ByVal value As String)
            Me._应用 = value
        End Set
    End Property
    
    Public Overridable Property 运算 As String
        Get
            Return Me._运算
        End Get
        Set(ByVal value As String)
            Me._运算 = value
        End Set
    End Property
    
    ''' <summary>
    ''' 请输入管理密码, 密码 and 请再次输入密码 hold prompt text like every other entry. This class does not
    ''' compare, hash or keep any entered password.
    ''' </summary>
    Public Overridable Property 请输入管理密码 As String
        Get
            Return Me._请输入管理密码
        End Get
        Set(ByVal value As String)
            Me._请输入管理密码 = value
        End Set
    End Property
    
    Public Overridable Property 密码 As String
        Get
            Return Me._密码
        End Get
        Set(ByVal value As String)
            Me._密码 = value
        End Set
    End Property
    
    Public Overridable Property 请再次输入密码 As String
        Get
            Return Me._请再次输入密码
        End Get
        Set(ByVal value As String)
            Me._请再次输入密码 = value
        End Set
    End Property
    
    Public Overridable Property Excel中无内容或与本装配并不配对 As String
        Get
            Return Me._Excel中无内容或与本装配并不配对
        End Get
        Set(ByVal value As String)
            Me._Excel中无内容或与本装配并不配对 = value
        End Set
    End Property
    
    Public Overridable Property 没有已参数化部件 As String
        Get
            Return Me._没有已参数化部件
        End Get
        Set(ByVal value As String)
            Me._没有已参数化部件 = value
        End Set
    End Property
    
    ''' <summary>
    ''' The three 参数化系统Dgv列头 entries only store header text. Assigning a new value updates what
    ''' later reads return and nothing else. Any grid column already built from the old text is not
    ''' changed by the setter.
    ''' </summary>
    Public Overridable Property 参数化系统Dgv列头_配置 As String
        Get
            Return Me._参数化系统Dgv列头_配置
        End Get
        Set(ByVal value As String)
            Me._参数化系统Dgv列头_配置 = value
        End Set
    End Property
    
    Public Overridable Property 参数化系统Dgv列头_多配置实例 As String
        Get
            Return Me._参数化系统Dgv列头_多配置实例
        End Get
        Set(ByVal value As String)
            Me._参数化系统Dgv列头_多配置实例 = value
        End Set
    End Property
    
    Public Overridable Property 参数化系统Dgv列头_顶级路径 As String
        Get
            Return Me._参数化系统Dgv列头_顶级路径
        End Get
        Set(ByVal value As String)
            Me._参数化系统Dgv列头_顶级路径 = value
        End Set
    End Property
    
    ''' <summary>
    ''' This entry is message text only. The property does not parse input or enforce the 1 and 0
    ''' values named in it.
    ''' </summary>
    Public Overridable Property 输入1为压缩输入0为解压 As String
        Get
            Return Me._输入1为压缩输入0为解压
        End Get
        Set(ByVal value As String)
            Me._输入1为压缩输入0为解压 = value
        End Set
    End Property
    
    ''' <summary>
    ''' This entry only supplies the message. It performs no comparison of two inputs itself.
    ''' </summary>
    Public Overridable Property 输入不一致请重新输入 As String
        Get
            Return Me._输入不一致请重新输入
        End Get
        Set(ByVal value As String)
            Me._输入不一致请重新输入 = value
        End Set
    End Property
    
    ''' <summary>
    ''' 根类目文件夹名 is stored unchecked. An empty string or one containing characters not valid in a
    ''' folder name is returned unchanged to whatever builds a path from it.
    ''' </summary>
    Public Overridable Property 根类目文件夹名 As String
        Get
            Return Me._根类目文件夹名
        End Get
        Set(ByVal value As String)
            Me._根类目文件夹名 = value
        End Set
    End Property
    
    ''' <summary>
    ''' The URL entries from here to the end of the class are kept as plain strings, not as Uri
    ''' values. The setter accepts empty, relative or malformed text and the getter returns it as
    ''' is, so the code that opens a link has to handle a value that does not parse.
    ''' </summary>
    Public Overridable Property 数学表达式URL As String
        Get
            Return Me._数学表达式URL
        End Get
        Set(ByVal value As String)
            Me._数学表达式URL = value
        End Set
    End Property
    
    Public Overridable Property 在线视频URL As String
        Get
            Return Me._在线视频URL
        End Get
        Set(ByVal value As String)
            Me._在线视频URL = value
        End Set
    End Property
    
    Public Overridable Property 在线文档URL As String
        Get
            Return Me._在线文档URL
        End Get
        Set(ByVal value As String)
            Me._在线文档URL = value
        End Set
    End Property
    
    Public Overridable Property 更新说明URL As String
        Get
            Return Me._更新说明URL
        End Get
        Set(ByVal value As String)
            Me._更新说明URL = value
        End Set
    End Property
    
    Public Overridable Property 数模商城URL As String
        Get
            Return Me._数模商城URL
        End Get
        Set(ByVal value As String)
            Me._数模商城URL = value
        End Set
    End Property
    
    Public Overridable Property 外挂市场URL As String
        Get
            Return Me._外挂市场URL
        End Get
        Set(ByVal value As String)
            Me._外挂市场URL = value
        End Set
    End Property
    
    Public Overridable Property 外挂系统在线文档URL As String
        Get
            Return Me._外挂系统在线文档URL
        End Get
        Set(ByVal value As String)
            Me._外挂系统在线文档URL = value
        End Set
    End Property
    
    Public Overridable Property 版本对比URL As String
        Get
            Return Me._版本对比URL
        End Get
        Set(ByVal value As String)
            Me._版本对比URL = value
        End Set
    End Property
    
    Public Overridable Property 组队取号URL As String
        Get
            Return Me._组队取号URL
        End Get
        Set(ByVal value As String)
            Me._组队取号URL = value
        End Set
    End Property
    
    Public Overridable Property 取号在线文档URL As String
        Get
            Return Me._取号在线文档URL
        End Get
        Set(ByVal value As String)
            Me._取号在线文档URL = value
        End Set
    End Property
    
    Public Overridable Property 安装升级注意事项在线文档URL As String
        Get
            Return Me._安装升级注意事项在线文档URL
        End Get
        Set(ByVal value As String)
            Me._安装升级注意事项在线文档URL = value
        End Set
    End Property
    
    Public Overridable Property 数据后台在线文档URL As String
        Get
            Return Me._数据后台在线文档URL
        End Get
        Set(ByVal value As String)
            Me._数据后台在线文档URL = value
        End Set
    End Property
    
    Public Overridable Property 初始化操作在线文档URL As String
        Get
            Return Me._初始化操作在线文档URL
        End Get
        Set(ByVal value As String)
            Me._初始化操作在线文档URL = value
        End Set
    End Property
    
    Public Overridable Property 机械锁不可修改在线文档URL As String
        Get
            Return Me._机械锁不可修改在线文档URL
        End Get
        Set(ByVal value As String)
            Me._机械锁不可修改在线文档URL = value
        End Set
    End Property
    
    Public Overridable Property 属性管理器在线文档URL As String
        Get
            Return Me._属性管理器在线文档URL
        End Get
        Set(ByVal value As String)
            Me._属性管理器在线文档URL = value
        End Set
    End Property
    
    Public Overridable Property 环境自检在线文档URL As String
        Get
            Return Me._环境自检在线文档URL
        End Get
        Set(ByVal value As String)
            Me._环境自检在线文档URL = value
        End Set
    End Property
    
    Public Overridable Property 其他在线文档URL As String
        Get
            Return Me._其他在线文档URL
        End Get
        Set(ByVal value As String)
            Me._其他在线文档URL = value
        End Set
    End Property
    
    Public Overridable Property 备份系统在线文档URL As String
        Get
            Return Me._备份系统在线文档URL
        End Get
        Set(ByVal value As String)
            Me._备份系统在线文档URL = value
        End Set
    End Property
    
    Public Overridable Property 部件系统在线文档URL As String
        Get
            Return Me._部件系统在线文档URL
        End Get
        Set(ByVal value As String)
            Me._部件系统在线文档URL = value
        End Set
    End Property
    
    Public Overridable Property Prod在线文档URL As String
        Get
            Return Me._Prod在线文档URL
        End Get
        Set(ByVal value As String)
            Me._Prod在线文档URL = value
        End Set
    End Property
    
    Public Overridable Property 路径批处理在线文档URL As String
        Get
            Return Me._路径批处理在线文档URL
        End Get
        Set(ByVal value As String)
            Me._路径批处理在线文档URL = value
        End Set
    End Property
    
End Class
